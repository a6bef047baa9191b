Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraWizard

''' <summary>
''' Hosts the whole setup wizard and stays open afterwards as the hosting status screen. Each
''' page refresh asks the coordinator for a fresh snapshot and repaints from it, so the
''' coordinator remains the only source of truth. Navigation is decided by a mix of page
''' AllowNext/AllowBack flags (recomputed in UpdateNavigationState) and NextClick, PrevClick and
''' HelpClick handlers that redirect to non-adjacent pages. Long operations set _isBusy, which
''' blocks closing, timer refreshes and navigation until they finish.
''' </summary>
Public Class HostingManagementForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shared palette. SuccessColor, WarningColor and ErrorColor are reused by SetNotice,
    ''' SetStatusPill and the QR status labels, so one state is coloured the same on every page;
    ''' CardBorder is also the idle border of the choice cards.
    ''' </summary>
    Private Shared ReadOnly PageBackground As Color = Color.FromArgb(244, 247, 251)
    Private Shared ReadOnly CardBorder As Color = Color.FromArgb(226, 232, 240)
    Private Shared ReadOnly SuccessColor As Color = Color.FromArgb(22, 101, 52)
    Private Shared ReadOnly WarningColor As Color = Color.FromArgb(154, 52, 18)
    Private Shared ReadOnly ErrorColor As Color = Color.FromArgb(185, 28, 28)
    ''' <summary>
    ''' Every status refresh, install, update and repair goes through this one coordinator, and
    ''' GetSnapshot is re-read after each operation rather than being patched by hand, so the UI
    ''' always reflects what the coordinator reports.
    ''' </summary>
    Private ReadOnly _coordinator As New HostingSetupCoordinator()
    ''' <summary>
    ''' Ticks every 5000 ms for the life of the form. RefreshTimer_Tick ignores ticks unless the
    ''' ready page or the connection question page is showing and no operation is running.
    ''' </summary>
    Private ReadOnly _refreshTimer As New Timer() With {.Interval = 5000}

    ''' <summary>
    ''' The page fields are compared by reference in every wizard handler, so each must point at
    ''' the exact instance added to _wizard.Pages.
    ''' </summary>
    Private _wizard As WizardControl
    Private _databasePage As WizardPage
    Private _requirementsPage As WizardPage
    Private _modePage As WizardPage
    Private _tokenQuestionPage As WizardPage
    Private _detailsPage As WizardPage
    Private _installPage As WizardPage
    Private _appQuestionPage As WizardPage
    Private _platformPage As WizardPage
    Private _connectionQuestionPage As WizardPage
    Private _readyPage As WizardPage

    Private _databaseStatusLabel As Label
    Private _databaseMessageLabel As Label
    Private _contactSupportButton As SimpleButton
    Private _dotNetStatusLabel As Label
    Private _apiPackageStatusLabel As Label
    Private _requirementsMessageLabel As Label
    Private _requirementsProgressBar As ProgressBar
    Private _installDependencyButton As SimpleButton
    Private _tokenModeRadio As RadioButton
    Private _localModeRadio As RadioButton
    Private _portTextBox As TextBox
    Private _hostnameLabel As Label
    Private _hostnameTextBox As TextBox
    Private _tokenLabel As Label
    Private _tokenTextBox As TextBox
    Private _tokenHelpLabel As Label
    Private _tokenContactButton As SimpleButton
    Private _tokenServicesButton As SimpleButton
    Private _tokenReadyYesRadio As RadioButton
    Private _tokenReadyNoRadio As RadioButton
    Private _tokenQuestionNoticeLabel As Label
    Private _tokenQuestionContactButton As SimpleButton
    Private _appInstalledYesRadio As RadioButton
    Private _appInstalledNoRadio As RadioButton
    Private _appQuestionNoticeLabel As Label
    Private _iosPlatformRadio As RadioButton
    Private _androidPlatformRadio As RadioButton
    Private _bothPlatformRadio As RadioButton
    Private _platformNoticeLabel As Label
    Private _openSelectedStoreButton As SimpleButton
    Private _connectionCompletedYesRadio As RadioButton
    Private _connectionNeedsQrRadio As RadioButton
    Private _connectionQuestionNoticeLabel As Label
    Private _assistantConnectionQrButton As SimpleButton
    Private _installSummaryLabel As Label
    Private _installProgressLabel As Label
    Private _installProgressBar As ProgressBar
    Private _installButton As SimpleButton
    Private _readyStatusLabel As Label
    Private _readyModeLabel As Label
    Private _readyLocalUrlLabel As Label
    Private _readyPublicUrlLabel As Label
    Private _readyMessageLabel As Label
    Private _connectionQrStateLabel As Label
    Private _openConnectionQrButton As SimpleButton
    Private _appStoreQrCard As Panel
    Private _appStoreQrPictureBox As PictureBox
    Private _appStoreQrStatusLabel As Label
    Private _playStoreQrCard As Panel
    Private _playStoreQrPictureBox As PictureBox
    Private _playStoreQrStatusLabel As Label
    Private _updateApiButton As SimpleButton
    Private _diagnosticsButton As SimpleButton
    Private _openAddressButton As SimpleButton
    Private _changeSettingsButton As SimpleButton
    Private _printAgentButton As SimpleButton
    Private _repairHostingButton As SimpleButton

    ''' <summary>
    ''' Settings built from the details page and consumed by InstallButton_Click. It is set to
    ''' Nothing whenever the publishing mode changes or settings are reloaded, which forces the
    ''' install button to rebuild it from the current fields.
    ''' </summary>
    Private _draftSettings As HostingSettings
    ''' <summary>
    ''' Most recent coordinator snapshot. It can be Nothing only before LoadCurrentConfiguration
    ''' runs, which is why SetBusy, EnsureSupportButtons and UpdateNavigationState test it
    ''' before use.
    ''' </summary>
    Private _lastSnapshot As HostingSetupSnapshot
    ''' <summary>
    ''' Holds the answers to the mobile helper questions. UpdateNavigationState reads it to
    ''' enable Next, and Wizard_NextClick and Wizard_PrevClick read it to decide which page to
    ''' skip.
    ''' </summary>
    Private ReadOnly _assistantState As New MobileSetupAssistantState()
    ''' <summary>
    ''' Maps a question key ("token", "application", "platform", "connection") to its radio
    ''' cards. The cards live in separate panels, so this registry is what makes them mutually
    ''' exclusive. Lookups ignore case.
    ''' </summary>
    Private ReadOnly _assistantChoiceGroups As New Dictionary(Of String, List(Of RadioButton))(StringComparer.OrdinalIgnoreCase)
    ''' <summary>
    ''' Last connection QR payload that passed validation. An empty value means there is no
    ''' usable QR, and both QR buttons test it before opening the dialog.
    ''' </summary>
    Private _lastQrPayload As String = ""
    Private _connectionDatabaseName As String = ""
    Private _connectionQrMessage As String = ""
    ''' <summary>
    ''' True while an install, update or repair runs. It cancels form closing, stops timer
    ''' refreshes and disables Next, Back, Cancel and the utility buttons.
    ''' </summary>
    Private _isBusy As Boolean
    ''' <summary>
    ''' Re-entrancy guard. Unchecking the other mode card from inside its CheckedChanged handler
    ''' raises CheckedChanged again, and this flag makes that nested call return at once.
    ''' </summary>
    Private _isUpdatingModeSelection As Boolean
    ''' <summary>
    ''' Same re-entrancy guard as the mode flag, but for assistant cards. It is also held while
    ''' ResetAssistantChoiceChecks clears a group, so clearing a card does not record an answer.
    ''' </summary>
    Private _isUpdatingAssistantSelection As Boolean

    ''' <summary>
    ''' Builds the UI and loads the state in a fixed order: size the window, build all pages
    ''' (which assigns every control field), load the configuration into those controls, then
    ''' start the timer. Starting the timer earlier could let a tick reach fields that are still
    ''' Nothing.
    ''' </summary>
    Public Sub New()
        Text = "GalteLin"
        StartPosition = FormStartPosition.Manual
        WindowState = FormWindowState.Normal
        MinimumSize = New Size(760, 540)
        AutoScaleMode = AutoScaleMode.Dpi
        Font = New Font("Segoe UI", 10.0F)
        ShowInTaskbar = False
        MinimizeBox = False
        IconOptions.ShowIcon = False
        DoubleBuffered = True
        ' Runs once here so the form already has sensible bounds. It runs again in OnLoad,
        ' once an owner may be known.
        ApplyInitialBounds()

        ' Layout is suspended while the ten pages and their nested tables are built. The
        ' Finally block still resumes layout if building or loading throws.
        SuspendLayout()
        Try
            BuildInterface()
            LoadCurrentConfiguration()
        Finally
            ResumeLayout(True)
        End Try

        AddHandler _refreshTimer.Tick, AddressOf RefreshTimer_Tick
        _refreshTimer.Start()
    End Sub

    ''' <summary>
    ''' When the form is shown with an owner, Owner is assigned by the time Load fires.
    ''' Repeating the sizing here therefore centres the form on the owner's screen rather than
    ''' on the screen under the cursor.
    ''' </summary>
    Protected Overrides Sub OnLoad(e As EventArgs)
        ApplyInitialBounds()
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' Closing is refused while _isBusy is set. The wizard's Finish and Cancel buttons and the
    ''' title-bar close all end up here, so none of them can interrupt a running operation.
    ''' </summary>
    Protected Overrides Sub OnFormClosing(e As FormClosingEventArgs)
        If _isBusy Then
            e.Cancel = True
            Return
        End If

        MyBase.OnFormClosing(e)
    End Sub

    ''' <summary>
    ''' The timer is stopped first so no tick can repaint a closing form. The two store QR
    ''' bitmaps are then disposed through ClearPictureBoxImage, which detaches them from their
    ''' boxes before disposing.
    ''' </summary>
    Protected Overrides Sub OnFormClosed(e As FormClosedEventArgs)
        _refreshTimer.Stop()
        ClearPictureBoxImage(_appStoreQrPictureBox)
        ClearPictureBoxImage(_playStoreQrPictureBox)
        MyBase.OnFormClosed(e)
    End Sub

    ''' <summary>
    ''' Sizes the form to the working area of the anchor's screen minus a 64 px margin, capped
    ''' at 1080×760 and never below MinimumSize, then centres it. Example: a 1920×1040 area
    ''' gives width Min(1080, Max(760, 1856)) = 1080 and height Min(760, Max(540, 976)) = 760,
    ''' at offset (420, 140). A 1366×728 area gives 1080×664.
    ''' </summary>
    Private Sub ApplyInitialBounds()
        ' The owner is preferred, then the active form. With neither, Screen.FromPoint on the
        ' cursor position picks the monitor the user is working on.
        Dim anchorControl As Control = If(Owner, Form.ActiveForm)
        Dim targetScreen As Screen = If(anchorControl IsNot Nothing,
            Screen.FromControl(anchorControl),
            Screen.FromPoint(Cursor.Position))
        Dim workingArea = targetScreen.WorkingArea
        Dim boundsWidth As Integer = Math.Min(1080, Math.Max(MinimumSize.Width, workingArea.Width - 64))
        Dim boundsHeight As Integer = Math.Min(760, Math.Max(MinimumSize.Height, workingArea.Height - 64))
        Bounds = New Rectangle(
            workingArea.Left + (workingArea.Width - boundsWidth) \ 2,
            workingArea.Top + (workingArea.Height - boundsHeight) \ 2,
            boundsWidth,
            boundsHeight)
    End Sub

    ''' <summary>
    ''' Creates the wizard, builds every page, and registers the pages in the order that defines
    ''' default Next and Back movement. The handlers wired below override that default where
    ''' pages must be skipped.
    ''' </summary>
    Private Sub BuildInterface()
        BackColor = PageBackground

        ' Transition animation is disabled. HelpButtonCausesValidation is False so the Help
        ' button, relabelled as a skip button later, moves on without validating the page.
        _wizard = New WizardControl() With {
            .Dock = DockStyle.Fill,
            .Text = "GalteLin",
            .WizardStyle = WizardStyle.WizardAero,
            .AllowTransitionAnimation = False,
            .NextText = "Davam et >",
            .PreviousText = "< Geri",
            .FinishText = "Bağla",
            .CancelText = "Ləğv et",
            .HelpVisible = True,
            .HelpButtonCausesValidation = False
        }

        _databasePage = BuildDatabasePage()
        _requirementsPage = BuildRequirementsPage()
        _modePage = BuildModePage()
        _tokenQuestionPage = BuildTokenQuestionPage()
        _detailsPage = BuildDetailsPage()
        _installPage = BuildInstallPage()
        _appQuestionPage = BuildAppQuestionPage()
        _platformPage = BuildPlatformPage()
        _connectionQuestionPage = BuildConnectionQuestionPage()
        _readyPage = BuildReadyPage()
        ' The order of this array is the default navigation sequence. The details page relies
        ' on it: its Next is left unhandled on success, so the wizard advances to the install
        ' page that follows it here.
        _wizard.Pages.AddRange({_databasePage, _requirementsPage, _modePage, _tokenQuestionPage, _detailsPage, _installPage, _appQuestionPage, _platformPage, _connectionQuestionPage, _readyPage})

        AddHandler _wizard.NextClick, AddressOf Wizard_NextClick
        AddHandler _wizard.PrevClick, AddressOf Wizard_PrevClick
        AddHandler _wizard.HelpClick, AddressOf Wizard_HelpClick
        AddHandler _wizard.SelectedPageChanged, AddressOf Wizard_SelectedPageChanged
        AddHandler _wizard.CustomizeCommandButtons, AddressOf Wizard_CustomizeCommandButtons
        ' Finish and Cancel both call Close, so OnFormClosing's busy check also guards them.
        AddHandler _wizard.FinishClick, Sub(sender, e) Close()
        AddHandler _wizard.CancelClick, Sub(sender, e) Close()
        Controls.Add(_wizard)
    End Sub

    ''' <summary>
    ''' First page, which gates everything else. Next stays disabled until the snapshot reports
    ''' a database usable for hosting, and the support button is shown only while it is not.
    ''' </summary>
    Private Function BuildDatabasePage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "1/5 · Verilənlər bazası yoxlaması",
            .DescriptionText = "İlk olaraq MSSQL bağlantısı yoxlanır. Bu addım tamamlanmadan hosting paketlərinə və tunel quraşdırmasına keçmək mümkün deyil."
        }
        ' This is the first page, so there is nothing to go back to.
        page.AllowBack = False
        Dim content = CreatePageContent()
        Dim card = CreateCard()
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 4, .Padding = New Padding(28)}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 82.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 126.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        layout.Controls.Add(CreateRequirementTitle("MSSQL bağlantısı", "Server və verilənlər bazası adı təhlükəsiz şəkildə oxunur; şifrə ekranda göstərilmir."), 0, 0)
        _databaseStatusLabel = CreateStatusPill("Yoxlanır...")
        layout.Controls.Add(_databaseStatusLabel, 0, 1)
        _databaseMessageLabel = CreateNotice("Verilənlər bazası yoxlanır...", Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        layout.Controls.Add(_databaseMessageLabel, 0, 2)
        ' Visibility is driven by RefreshDatabase, which shows this button only while the
        ' database check fails.
        _contactSupportButton = CreateButton("Bizə yazın", 170)
        AddHandler _contactSupportButton.Click, AddressOf ContactSupportButton_Click
        layout.Controls.Add(CreateButtonRow(_contactSupportButton), 0, 3)
        card.Controls.Add(layout)
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    ''' <summary>
    ''' Shows the status of the runtime bundle and the API package side by side in a two-column
    ''' table. The message, the progress bar and the action row span both columns.
    ''' </summary>
    Private Function BuildRequirementsPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "2/5 · Hosting paketləri",
            .DescriptionText = "Verilənlər bazası uyğundur. İndi .NET 8 Hosting Bundle və API paketi yoxlanır."
        }
        Dim content = CreatePageContent()
        Dim card = CreateCard()
        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 5,
            .Padding = New Padding(28)
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 55.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 45.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 82.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 50.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        layout.Controls.Add(CreateRequirementTitle(".NET 8 Hosting Bundle", "API və Windows hosting servisi üçün lazımdır."), 0, 0)
        _dotNetStatusLabel = CreateStatusPill("Yoxlanır...")
        layout.Controls.Add(_dotNetStatusLabel, 1, 0)

        layout.Controls.Add(CreateRequirementTitle("SelviRo API paketi", "Proqramla birlikdə gələn HostedApi faylları."), 0, 1)
        _apiPackageStatusLabel = CreateStatusPill("Yoxlanır...")
        layout.Controls.Add(_apiPackageStatusLabel, 1, 1)

        _requirementsMessageLabel = CreateNotice("Yoxlama aparılır...", Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        layout.SetColumnSpan(_requirementsMessageLabel, 2)
        layout.Controls.Add(_requirementsMessageLabel, 0, 2)

        ' Hidden until an install operation reports progress through
        ' UpdateRequirementOperationProgress. RefreshRequirements hides it again only when no
        ' operation is running.
        _requirementsProgressBar = New ProgressBar() With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 10, 0, 10),
            .Style = ProgressBarStyle.Marquee,
            .MarqueeAnimationSpeed = 28,
            .Visible = False
        }
        layout.SetColumnSpan(_requirementsProgressBar, 2)
        layout.Controls.Add(_requirementsProgressBar, 0, 3)

        ' RefreshRequirements shows this button only while the dependency is missing. SetBusy
        ' also disables it unless the last snapshot has a usable database.
        _installDependencyButton = CreateButton(".NET 8-i quraşdır", 190)
        AddHandler _installDependencyButton.Click, AddressOf InstallDependencyButton_Click
        Dim actions = CreateButtonRow(_installDependencyButton)
        layout.SetColumnSpan(actions, 2)
        layout.Controls.Add(actions, 0, 4)
        card.Controls.Add(layout)
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    ''' <summary>
    ''' Choosing between tunnel and local publishing. Next starts disabled and is enabled by
    ''' UpdateNavigationState once one card is checked.
    ''' </summary>
    Private Function BuildModePage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "3/5 · Yayım üsulunu seçin",
            .DescriptionText = "Kartlardan birini seçin. Seçim etmədən davam etmək mümkün deyil."
        }
        page.AllowNext = False
        Dim content = CreatePageContent()
        Dim choices As New TableLayoutPanel() With {
            .Dock = DockStyle.Top,
            .AutoSize = True,
            .ColumnCount = 2,
            .RowCount = 1
        }
        choices.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0F))
        choices.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50.0F))
        ' Each card is a RadioButton drawn as a button. CreateModeChoice stores its base text
        ' in Tag so the selection header can be rebuilt later.
        _tokenModeRadio = CreateModeChoice("Tunel ilə yayım", "Tövsiyə olunur", "Sabit IP və modem port ayarı tələb etmir. SelviRo domeni ilə internetdən təhlükəsiz bağlantı yaradır.")
        _localModeRadio = CreateModeChoice("Lokal / port ilə yayım", "Şəbəkə və ya sabit IP", "API seçilən portda açılır. Xaricdən giriş üçün modem/router port yönləndirməsi lazım ola bilər.")
        AddHandler _tokenModeRadio.CheckedChanged, AddressOf ModeChoice_CheckedChanged
        AddHandler _localModeRadio.CheckedChanged, AddressOf ModeChoice_CheckedChanged
        ' Each card sits in its own wrapper panel. WinForms only auto-unchecks radio buttons
        ' that share a parent, so ModeChoice_CheckedChanged has to uncheck the other card by
        ' hand.
        choices.Controls.Add(WrapModeChoice(_tokenModeRadio), 0, 0)
        choices.Controls.Add(WrapModeChoice(_localModeRadio), 1, 0)
        content.Controls.Add(choices)
        page.Controls.Add(content)
        Return page
    End Function

    ''' <summary>
    ''' Shown only in tunnel mode. Next stays disabled until the token question is answered or
    ''' auto-answered by PrepareTokenQuestion. Help (the skip button) jumps straight to the
    ''' details page.
    ''' </summary>
    Private Function BuildTokenQuestionPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "Mobil köməkçi · Tunel kodu",
            .DescriptionText = "Bir sual verəcəyik, cavabınıza uyğun növbəti addımı hazırlayacağıq."
        }
        page.AllowNext = False
        _tokenReadyYesRadio = CreateAssistantChoice("token", "yes", "Bəli, token məndədir", "Davam etməyə hazıram", "Növbəti addımda xarici ünvanı və bir dəfəlik tunel tokenini daxil edəcəyəm.")
        _tokenReadyNoRadio = CreateAssistantChoice("token", "no", "Xeyr, hələ almamışam", "Biz sizə kömək edək", "Token almaq üçün satış etdiyiniz şirkət və ya SelviRo komandası ilə əlaqə yaradın.")
        _tokenQuestionNoticeLabel = CreateNotice("Cavabınızı seçin. Token yalnız tunel ilk dəfə qurularkən tələb olunur və ayarlarda saxlanmır.", Color.FromArgb(239, 246, 255), Color.FromArgb(30, 64, 175))
        _tokenQuestionContactButton = CreateButton("Token üçün bizə yazın", 190)
        ' Hidden until the user answers "no". RefreshAssistantGuidance toggles it according to
        ' the token answer.
        _tokenQuestionContactButton.Visible = False
        AddHandler _tokenQuestionContactButton.Click, AddressOf ContactSupportButton_Click
        PopulateAssistantQuestionPage(page, "TƏHLÜKƏSİZ BAĞLANTI", "SelviRo tunel tokenini almısınız?", "Cavabınıza görə tunel ayarlarını sizin üçün sadələşdirəcəyik.", {_tokenReadyYesRadio, _tokenReadyNoRadio}, CreateAssistantFooter(_tokenQuestionNoticeLabel, _tokenQuestionContactButton))
        Return page
    End Function

    ''' <summary>
    ''' First mobile helper page, reached after a successful install or at start-up when hosting
    ''' is already ready. Back is disabled because the pages before it belong to the install
    ''' flow.
    ''' </summary>
    Private Function BuildAppQuestionPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "Mobil köməkçi · 1/3",
            .DescriptionText = "İndi telefon tərəfini birlikdə hazırlayaq."
        }
        page.AllowBack = False
        page.AllowNext = False
        _appInstalledYesRadio = CreateAssistantChoice("application", "yes", "Bəli, tətbiq telefondadır", "Əla, davam edək", "Birbaşa mağaza bağlantısı QR-sinə keçəcəyik.")
        _appInstalledNoRadio = CreateAssistantChoice("application", "no", "Xeyr, hələ yükləməmişəm", "Yükləməyə kömək et", "Telefon növünü seçib uyğun mağaza səhifəsini açacağıq.")
        _appQuestionNoticeLabel = CreateNotice("Bir variant seçin. Seçiminizdən sonra mavi 'Davam et' düyməsi aktiv olacaq.", Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        PopulateAssistantQuestionPage(page, "TELEFONUNUZU HAZIRLAYAQ", "SelviRo Mağaza tətbiqini yükləmisiniz?", "Yalnız bir neçə qısa sual qalıb. Hər addımda nə etməli olduğunuzu göstərəcəyik.", {_appInstalledYesRadio, _appInstalledNoRadio}, CreateAssistantFooter(_appQuestionNoticeLabel, Array.Empty(Of Control)()))
        Return page
    End Function

    ''' <summary>
    ''' Three-way platform choice. The store button stays hidden until a platform is picked and
    ''' is then relabelled and enabled by RefreshAssistantGuidance.
    ''' </summary>
    Private Function BuildPlatformPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "Mobil köməkçi · 2/3",
            .DescriptionText = "Telefonunuza uyğun yükləmə yolunu seçin."
        }
        page.AllowNext = False
        _iosPlatformRadio = CreateAssistantChoice("platform", "ios", "iPhone / iOS", "App Store hazırdır", "SelviRo Mağaza tətbiqinin rəsmi App Store səhifəsini açın.")
        _androidPlatformRadio = CreateAssistantChoice("platform", "android", "Android", "Play Store hazırlanır", "Android versiyası yayımlandıqda bu ekran avtomatik olaraq linki göstərəcək.")
        _bothPlatformRadio = CreateAssistantChoice("platform", "both", "Hər ikisi", "iOS və Android", "Komandanızda hər iki telefon növü istifadə olunursa bu seçimi edin.")
        _platformNoticeLabel = CreateNotice("Telefon növünü seçin. iPhone üçün App Store linki hazırdır; Android versiyası hazırlanır.", Color.FromArgb(239, 246, 255), Color.FromArgb(30, 64, 175))
        _openSelectedStoreButton = CreateButton("App Store-u aç", 170)
        ' RefreshAssistantGuidance reveals this button once a platform is chosen, that is,
        ' when the answer is neither NotAnswered nor Skipped.
        _openSelectedStoreButton.Visible = False
        AddHandler _openSelectedStoreButton.Click, AddressOf OpenSelectedStoreButton_Click
        PopulateAssistantQuestionPage(page, "TƏTBİQİ YÜKLƏYİN", "Telefonunuz hansı sistemlə işləyir?", "Düzgün mağazanı göstərmək üçün telefon növünü seçin.", {_iosPlatformRadio, _androidPlatformRadio, _bothPlatformRadio}, CreateAssistantFooter(_platformNoticeLabel, _openSelectedStoreButton))
        Return page
    End Function

    ''' <summary>
    ''' Last helper question. Answering "no" reveals a button that opens the connection QR, and
    ''' that button is enabled only when RefreshQr has produced a validated payload.
    ''' </summary>
    Private Function BuildConnectionQuestionPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "Mobil köməkçi · 3/3",
            .DescriptionText = "Son addım: tətbiqi bu mağazaya bağlayın."
        }
        page.AllowNext = False
        _connectionCompletedYesRadio = CreateAssistantChoice("connection", "yes", "Bəli, tətbiq qoşuldu", "Bağlantı tamamdır", "Tətbiq mağazanı açırsa yekun nəticəyə keçin.")
        _connectionNeedsQrRadio = CreateAssistantChoice("connection", "no", "Xeyr, bağlantı QR-si lazımdır", "QR-ni indi göstər", "Düyməni basın və telefondakı tətbiqlə mağaza bağlantısı QR-sini oxudun.")
        _connectionQuestionNoticeLabel = CreateNotice("Bağlantı QR-si hosting məlumatlarını təhlükəsiz şəkildə tətbiqə ötürür.", Color.FromArgb(239, 246, 255), Color.FromArgb(30, 64, 175))
        _assistantConnectionQrButton = CreateButton("Bağlantı QR-sini aç", 190)
        ' Starts hidden and disabled. RefreshAssistantGuidance shows it for a "no" answer and
        ' enables it only while _lastQrPayload holds a payload.
        _assistantConnectionQrButton.Enabled = False
        _assistantConnectionQrButton.Visible = False
        AddHandler _assistantConnectionQrButton.Click, AddressOf OpenConnectionQrButton_Click
        PopulateAssistantQuestionPage(page, "MAĞAZAYA QOŞULUN", "Tətbiq bu mağazaya qoşulub?", "Qoşulmayıbsa, hazır bağlantı QR-sini bir toxunuşla aça bilərsiniz.", {_connectionCompletedYesRadio, _connectionNeedsQrRadio}, CreateAssistantFooter(_connectionQuestionNoticeLabel, _assistantConnectionQrButton))
        Return page
    End Function

    ''' <summary>
    ''' One form serves both modes. UpdateDetailsForMode hides the hostname, token and help rows
    ''' in local mode, leaving only the port row in use.
    ''' </summary>
    Private Function BuildDetailsPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "4/5 · Bağlantı ayarları",
            .DescriptionText = "Yalnız seçdiyiniz üsul üçün lazım olan məlumatları daxil edin."
        }
        Dim content = CreatePageContent()
        Dim card = CreateCard()
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = 2, .RowCount = 5, .Padding = New Padding(24)}
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 180.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 68.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 64.0F))

        layout.Controls.Add(CreateFieldLabel("Lokal port"), 0, 0)
        _portTextBox = CreateTextBox()
        _portTextBox.Width = 180
        layout.Controls.Add(_portTextBox, 1, 0)

        _hostnameLabel = CreateFieldLabel("Xarici ünvan")
        layout.Controls.Add(_hostnameLabel, 0, 1)
        _hostnameTextBox = CreateTextBox()
        layout.Controls.Add(_hostnameTextBox, 1, 1)

        _tokenLabel = CreateFieldLabel("Tunel tokeni")
        layout.Controls.Add(_tokenLabel, 0, 2)
        _tokenTextBox = CreateTextBox()
        ' The token is masked as it is typed. It is also cleared on reload, after install, in
        ' local mode, and when a managed tunnel service already exists.
        _tokenTextBox.UseSystemPasswordChar = True
        layout.Controls.Add(_tokenTextBox, 1, 2)
        _tokenHelpLabel = CreateNotice("Tokeni əldə etmək üçün satış etdiyiniz şirkətlə və ya SelviRo komandası ilə əlaqə yaradın. Token yalnız ilk quraşdırmada istifadə olunur və ayarlarda saxlanmır.", Color.FromArgb(239, 246, 255), Color.FromArgb(30, 64, 175))
        layout.SetColumnSpan(_tokenHelpLabel, 2)
        layout.Controls.Add(_tokenHelpLabel, 0, 3)
        ' Opens the tunnel services dialog. Afterwards UpdateDetailsForMode re-runs, because
        ' the services present decide whether the token box is enabled.
        _tokenServicesButton = CreateButton("Mövcud tunel servisləri", 205, True)
        _tokenContactButton = CreateButton("Token üçün bizə yazın", 190)
        AddHandler _tokenServicesButton.Click, AddressOf TokenServicesButton_Click
        AddHandler _tokenContactButton.Click, AddressOf ContactSupportButton_Click
        Dim detailsActionLayout = CreateButtonRow(_tokenContactButton, _tokenServicesButton)
        layout.SetColumnSpan(detailsActionLayout, 2)
        layout.Controls.Add(detailsActionLayout, 0, 4)
        card.Controls.Add(layout)
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    ''' <summary>
    ''' Shows a summary of the draft settings and holds the only real way forward. Next is
    ''' disabled here and also swallowed in Wizard_NextClick, so leaving this page forward
    ''' requires InstallButton_Click to succeed.
    ''' </summary>
    Private Function BuildInstallPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "5/5 · Quraşdır və başlat",
            .DescriptionText = "Seçimləri yoxlayın, sonra quraşdırmanı başladın."
        }
        page.AllowNext = False
        Dim content = CreatePageContent()
        Dim card = CreateCard()
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 4, .Padding = New Padding(24)}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 120.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 72.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 50.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        _installSummaryLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI", 10.0F),
            .ForeColor = Color.FromArgb(30, 41, 59)
        }
        layout.Controls.Add(_installSummaryLabel, 0, 0)
        _installProgressLabel = CreateNotice("Quraşdırmanı başlatmağa hazırdır.", Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        layout.Controls.Add(_installProgressLabel, 0, 1)
        _installProgressBar = New ProgressBar() With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 10, 0, 10),
            .Style = ProgressBarStyle.Marquee,
            .MarqueeAnimationSpeed = 28,
            .Visible = False
        }
        layout.Controls.Add(_installProgressBar, 0, 2)
        _installButton = CreateButton("Quraşdır və başlat", 210)
        AddHandler _installButton.Click, AddressOf InstallButton_Click
        layout.Controls.Add(CreateButtonRow(_installButton), 0, 3)
        card.Controls.Add(layout)
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    ''' <summary>
    ''' The final status page. Back and Next are off and only Finish is allowed, and
    ''' UpdateNavigationState turns Cancel off while busy. The top half shows the hosting
    ''' status; the bottom half holds the download QRs and the connection QR panel.
    ''' </summary>
    Private Function BuildReadyPage() As WizardPage
        Dim page As New WizardPage() With {
            .Text = "Təbriklər! Mobil bağlantı hazırdır",
            .DescriptionText = "Quraşdırma tamamlandı. Bağlantıları, QR-ləri və son vəziyyəti burada görə bilərsiniz."
        }
        page.AllowBack = False
        page.AllowNext = False
        page.AllowFinish = True
        Dim content = CreatePageContent()
        Dim card = CreateCard()
        ' The card has a fixed height of 555 px and is docked to the top. CreatePageContent's
        ' AutoScroll lets short windows scroll to it instead of squeezing it.
        card.Dock = DockStyle.Top
        card.Height = 555
        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2,
            .Padding = New Padding(18)
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 275.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        Dim status As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 6,
            .Padding = New Padding(8, 0, 8, 8)
        }
        status.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 145.0F))
        status.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        status.RowStyles.Add(New RowStyle(SizeType.Absolute, 60.0F))
        ' Rows 1–4 are 38 px each: three caption/value rows plus the message notice in row 4.
        ' Row 0 holds the headline and row 5, at 100%, holds the action buttons.
        For index As Integer = 1 To 4
            status.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0F))
        Next
        status.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        _readyStatusLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 15.0F, FontStyle.Bold)
        }
        status.SetColumnSpan(_readyStatusLabel, 2)
        status.Controls.Add(_readyStatusLabel, 0, 0)
        ' AddReadyRow assigns the new value label through its ByRef argument, so this call is
        ' what initialises _readyModeLabel and the two URL label fields.
        AddReadyRow(status, 1, "Yayım üsulu", _readyModeLabel)
        AddReadyRow(status, 2, "Daxili ünvan", _readyLocalUrlLabel)
        AddReadyRow(status, 3, "Xarici ünvan", _readyPublicUrlLabel)
        _readyMessageLabel = CreateNotice("Status yenilənir...", Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        status.SetColumnSpan(_readyMessageLabel, 2)
        status.Controls.Add(_readyMessageLabel, 0, 4)
        _updateApiButton = CreateButton("API-ni güncəllə", 160)
        _openAddressButton = CreateButton("Ünvanı aç", 135, True)
        _changeSettingsButton = CreateButton("Ayarları dəyiş", 155, True)
        AddHandler _updateApiButton.Click, AddressOf UpdateApiButton_Click
        AddHandler _openAddressButton.Click, AddressOf OpenAddressButton_Click
        AddHandler _changeSettingsButton.Click, AddressOf ChangeSettingsButton_Click
        Dim readyActionLayout = CreateButtonRow(_updateApiButton, _openAddressButton, _changeSettingsButton)
        status.SetColumnSpan(readyActionLayout, 2)
        status.Controls.Add(readyActionLayout, 0, 5)

        ' Splits the lower half 68/32: the store download QR cards on the left, the connection
        ' QR panel on the right.
        Dim assistant As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .Padding = New Padding(2),
            .BackColor = Color.FromArgb(248, 250, 252)
        }
        assistant.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 68.0F))
        assistant.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 32.0F))
        assistant.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        ' The ByRef arguments receive the picture box and status label created inside the
        ' card. This is how the four QR field references get set.
        _appStoreQrCard = CreateReadyQrCard("iPhone · App Store", "SelviRo Mağaza tətbiqini yükləmək üçün skan edin.", _appStoreQrPictureBox, _appStoreQrStatusLabel)
        _playStoreQrCard = CreateReadyQrCard("Android · Play Store", "Android versiyası hazır olduqda yükləmə QR-si burada görünəcək.", _playStoreQrPictureBox, _playStoreQrStatusLabel)
        Dim downloadSection As Panel = CreateReadyQrSection("1 · Tətbiqi telefona yükləyin", 2, _appStoreQrCard, _playStoreQrCard)
        downloadSection.Margin = New Padding(0, 0, 6, 0)
        Dim setupPanel As Panel = CreateConnectionSetupPanel()
        setupPanel.Margin = New Padding(6, 0, 0, 0)
        assistant.Controls.Add(downloadSection, 0, 0)
        assistant.Controls.Add(setupPanel, 1, 0)

        layout.Controls.Add(status, 0, 0)
        layout.Controls.Add(assistant, 0, 1)
        card.Controls.Add(layout)
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    ''' <summary>
    ''' Builds the right-hand panel with a title, a state label that RefreshQr and
    ''' SetConnectionQrUnavailable rewrite, and the button that opens the connection QR dialog.
    ''' </summary>
    Private Function CreateConnectionSetupPanel() As Panel
        Dim connectionPanel As New Panel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(14, 10, 14, 10),
            .BackColor = Color.FromArgb(239, 246, 255)
        }
        ' The border is painted one pixel inside the client area. Drawing at Width or Height
        ' itself would fall outside the visible area.
        AddHandler connectionPanel.Paint, Sub(sender As Object, e As PaintEventArgs)
                                              Dim targetPanel = DirectCast(sender, Panel)
                                              Using border As New Pen(Color.FromArgb(147, 197, 253))
                                                  e.Graphics.DrawRectangle(border, 0, 0, targetPanel.ClientSize.Width - 1, targetPanel.ClientSize.Height - 1)
                                              End Using
                                          End Sub
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 3}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0F))
        layout.Controls.Add(New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "2 · Tətbiqi mağazaya bağlayın",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(30, 64, 175)
        }, 0, 0)
        _connectionQrStateLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Əvvəl tətbiqi yükləyin. Sonra mağaza bağlantısı üçün ayrıca QR-ni açın.",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.0F, FontStyle.Regular),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }
        layout.Controls.Add(_connectionQrStateLabel, 0, 1)
        _openConnectionQrButton = CreateButton("Bağlantı QR-sini aç", 180)
        _openConnectionQrButton.Dock = DockStyle.Top
        ' Stays disabled until RefreshQr validates a payload. SetConnectionQrUnavailable
        ' disables it again whenever hosting stops being ready.
        _openConnectionQrButton.Enabled = False
        AddHandler _openConnectionQrButton.Click, AddressOf OpenConnectionQrButton_Click
        layout.Controls.Add(_openConnectionQrButton, 0, 2)
        connectionPanel.Controls.Add(layout)
        Return connectionPanel
    End Function

    ''' <summary>
    ''' Lays out a titled row of equal-width cards. Example: columnCount 2 gives two columns of
    ''' 50% each. A columnCount below 1 is raised to 1, and cards beyond the column count are
    ''' left out of the layout.
    ''' </summary>
    Private Shared Function CreateReadyQrSection(title As String, columnCount As Integer, ParamArray cards() As Panel) As Panel
        Dim section As New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(6), .BackColor = Color.FromArgb(248, 250, 252)}
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 2}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 28.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        layout.Controls.Add(New Label() With {
            .Dock = DockStyle.Fill,
            .Text = title,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(4, 0, 0, 0),
            .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }, 0, 0)
        Dim cardLayout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = Math.Max(1, columnCount), .RowCount = 1}
        cardLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        For column As Integer = 0 To cardLayout.ColumnCount - 1
            cardLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / cardLayout.ColumnCount))
        Next
        For index As Integer = 0 To Math.Min(cards.Length, cardLayout.ColumnCount) - 1
            cards(index).Dock = DockStyle.Fill
            cards(index).Margin = New Padding(3)
            cardLayout.Controls.Add(cards(index), index, 0)
        Next
        layout.Controls.Add(cardLayout, 0, 1)
        section.Controls.Add(layout)
        Return section
    End Function

    ''' <summary>
    ''' Builds one store QR card: a title, a 140 px picture box centred in a 145 px row, and a
    ''' status label. A hidden placeholder label shares the picture box's slot and is swapped in
    ''' by SetQrPlaceholder.
    ''' </summary>
    Private Shared Function CreateReadyQrCard(title As String, description As String, ByRef pictureBox As PictureBox, ByRef statusLabel As Label) As Panel
        Dim card As New Panel() With {.Width = 286, .Height = 226, .Margin = New Padding(3), .Padding = New Padding(6), .BackColor = Color.White}
        AddHandler card.Paint, Sub(sender As Object, e As PaintEventArgs)
                                   Dim targetCard = DirectCast(sender, Panel)
                                   Using border As New Pen(CardBorder)
                                       e.Graphics.DrawRectangle(border, 0, 0, targetCard.ClientSize.Width - 1, targetCard.ClientSize.Height - 1)
                                   End Using
                               End Sub
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 3}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 28.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 145.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        layout.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = title, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold), .ForeColor = Color.FromArgb(30, 41, 59)}, 0, 0)
        Dim qrPanel As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.White}
        pictureBox = New PictureBox() With {.Size = New Size(140, 140), .SizeMode = PictureBoxSizeMode.CenterImage, .BackColor = Color.White, .Anchor = AnchorStyles.None}
        Dim placeholder As New Label() With {.Dock = DockStyle.Fill, .Visible = False, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(100, 116, 139), .BackColor = Color.FromArgb(241, 245, 249)}
        ' The placeholder is reachable only through Tag, and SetQrPlaceholder depends on
        ' finding a Label here. Replacing Tag would break the placeholder swap.
        pictureBox.Tag = placeholder
        ' VB lambdas cannot capture a ByRef parameter, so the picture box is copied into a
        ' local before the Resize handler refers to it.
        Dim centeredPictureBox As PictureBox = pictureBox
        qrPanel.Controls.Add(placeholder)
        qrPanel.Controls.Add(centeredPictureBox)
        ' Keeps the picture box centred and never at a negative offset. Example: a 274×145
        ' panel places the 140×140 box at ((274−140)\2, (145−140)\2) = (67, 2).
        AddHandler qrPanel.Resize, Sub()
                                       centeredPictureBox.Location = New Point(Math.Max(0, (qrPanel.ClientSize.Width - centeredPictureBox.Width) \ 2), Math.Max(0, (qrPanel.ClientSize.Height - centeredPictureBox.Height) \ 2))
                                   End Sub
        layout.Controls.Add(qrPanel, 0, 1)
        statusLabel = New Label() With {.Dock = DockStyle.Fill, .Text = description, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(71, 85, 105)}
        layout.Controls.Add(statusLabel, 0, 2)
        card.Controls.Add(layout)
        Return card
    End Function

    ''' <summary>
    ''' Adds a caption in column 0 and an ellipsis-enabled value label in column 1 of the given
    ''' row, and returns the value label through the ByRef argument.
    ''' </summary>
    Private Sub AddReadyRow(layout As TableLayoutPanel, row As Integer, caption As String, ByRef valueLabel As Label)
        layout.Controls.Add(CreateFieldLabel(caption), 0, row)
        valueLabel = New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft, .AutoEllipsis = True, .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold), .ForeColor = Color.FromArgb(30, 41, 59)}
        layout.Controls.Add(valueLabel, 1, row)
    End Sub

    ''' <summary>
    ''' Syncs the whole UI to the coordinator's current state. It takes a snapshot, clears the
    ''' mobile answers, copies the saved settings into the mode cards and fields, paints the
    ''' database, requirements and ready views, and then chooses the start page.
    ''' </summary>
    Private Sub LoadCurrentConfiguration()
        _lastSnapshot = _coordinator.GetSnapshot()
        _assistantState.ResetMobileQuestions()
        Dim currentSettings = _lastSnapshot.Settings
        ' Only an already configured installation preselects a mode. Any saved access mode
        ' other than StaticIp counts as tunnel. An unconfigured one leaves both cards
        ' unchecked, so the mode page keeps Next disabled.
        If _lastSnapshot.IsConfigured Then
            _tokenModeRadio.Checked = currentSettings.AccessMode <> PublicAccessMode.StaticIp
            _localModeRadio.Checked = currentSettings.AccessMode = PublicAccessMode.StaticIp
        Else
            _tokenModeRadio.Checked = False
            _localModeRadio.Checked = False
        End If
        ' A saved port outside 1–65535 falls back to 5080. Example: LocalPort 0 shows 5080,
        ' while 8080 is shown unchanged.
        _portTextBox.Text = If(currentSettings.LocalPort >= 1 AndAlso currentSettings.LocalPort <= 65535, currentSettings.LocalPort, 5080).ToString()
        _hostnameTextBox.Text = currentSettings.TokenTunnel.PublicHostname
        ' The token is never pre-filled from saved settings.
        _tokenTextBox.Text = ""
        RefreshDatabase(_lastSnapshot)
        RefreshRequirements(_lastSnapshot)
        RefreshReady(_lastSnapshot)
        ' A ready installation opens straight on the mobile helper. Anything else starts at
        ' the database check.
        _wizard.SelectedPage = If(_lastSnapshot.IsReady, _appQuestionPage, _databasePage)
        UpdateModeChoiceVisuals()
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Paints the database pill and notice from the snapshot. There are three outcomes: usable,
    ''' blocked because it is LocalDB, or otherwise not ready. The coordinator's own message is
    ''' appended in each case.
    ''' </summary>
    Private Sub RefreshDatabase(snapshot As HostingSetupSnapshot)
        Dim database = snapshot.Database
        If database.CanUseForHosting Then
            ' A usable database with a blank name is labelled as plain MSSQL in the pill.
            Dim validatedDatabase As String = If(String.IsNullOrWhiteSpace(database.DatabaseName), "MSSQL", database.DatabaseName)
            SetStatusPill(_databaseStatusLabel, "✓ UYĞUNDUR  ·  " & validatedDatabase, True)
            SetNotice(_databaseMessageLabel, "✓ Verilənlər bazası yoxlaması uğurla tamamlandı. İndi aşağıdakı mavi 'Davam et ›' düyməsini basın." & Environment.NewLine & database.Message, True)
        ElseIf database.IsLocalDb Then
            SetStatusPill(_databaseStatusLabel, "⛔ BLOKLANDI  ·  MSSQL LocalDB", False)
            SetNotice(_databaseMessageLabel, database.Message, False)
        Else
            SetStatusPill(_databaseStatusLabel, "⛔ HAZIR DEYİL", False)
            SetNotice(_databaseMessageLabel, database.Message, False)
        End If
        _contactSupportButton.Visible = Not database.CanUseForHosting
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Paints both requirement pills and picks one of three notices: everything ready, API
    ''' package missing, or runtime missing. The package check comes before the runtime check,
    ''' so a missing package is reported even when the runtime is also absent.
    ''' </summary>
    Private Sub RefreshRequirements(snapshot As HostingSetupSnapshot)
        SetStatusPill(_dotNetStatusLabel, If(snapshot.Dependency.IsInstalled, "Hazır  ·  " & snapshot.Dependency.Version, "Quraşdırılmayıb"), snapshot.Dependency.IsInstalled)
        SetStatusPill(_apiPackageStatusLabel, If(snapshot.ApiPackageAvailable, "Hazır", "Paket tapılmadı"), snapshot.ApiPackageAvailable)
        _installDependencyButton.Visible = Not snapshot.Dependency.IsInstalled

        If snapshot.Dependency.IsInstalled AndAlso snapshot.ApiPackageAvailable Then
            SetNotice(_requirementsMessageLabel, "✓ Lazım olan paketlər hazırdır. İndi aşağıdakı mavi 'Davam et ›' düyməsini basın.", True)
            ' When an install has just finished and the bar is still visible, it is switched
            ' from marquee to a full bar so the completed state stays on screen.
            If _requirementsProgressBar IsNot Nothing AndAlso _requirementsProgressBar.Visible Then
                _requirementsProgressBar.Style = ProgressBarStyle.Blocks
                _requirementsProgressBar.MarqueeAnimationSpeed = 0
                _requirementsProgressBar.Minimum = 0
                _requirementsProgressBar.Maximum = 100
                _requirementsProgressBar.Value = 100
            End If
        ElseIf Not snapshot.ApiPackageAvailable Then
            ' The bar is hidden only when no operation is running, so a refresh during an
            ' install does not hide live progress.
            If _requirementsProgressBar IsNot Nothing AndAlso Not _isBusy Then
                _requirementsProgressBar.Visible = False
            End If
            SetNotice(_requirementsMessageLabel, "HostedApi paketi proqramın yanında tapılmadı. Paket olmadan quraşdırmaya davam etmək mümkün deyil.", False)
        Else
            If _requirementsProgressBar IsNot Nothing AndAlso Not _isBusy Then
                _requirementsProgressBar.Visible = False
            End If
            SetNotice(_requirementsMessageLabel, ".NET 8 Hosting Bundle quraşdırılmalıdır. Administrator icazəsi pəncərəsi görünəcək.", False, True)
        End If
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Adapts the shared details page to the selected mode. The title, description and the
    ''' visibility of the tunnel-only rows follow the tunnel card, and default ports are
    ''' adjusted so each mode starts with its usual port.
    ''' </summary>
    Private Sub UpdateDetailsForMode()
        Dim token As Boolean = _tokenModeRadio.Checked
        _detailsPage.Text = If(token, "4/5 · Tunel ayarları", "4/5 · Lokal hosting ayarları")
        _detailsPage.DescriptionText = If(token,
            "Domeni yazın. Token yalnız ilk quraşdırmada bir dəfə istənir.",
            "API-nin açılacağı portu seçin. IP ünvanını proqram özü müəyyən edəcək.")
        _hostnameLabel.Visible = token
        _hostnameTextBox.Visible = token
        _tokenLabel.Visible = token
        _tokenTextBox.Visible = token
        _tokenHelpLabel.Visible = token
        _tokenContactButton.Visible = token
        _tokenServicesButton.Visible = token
        If token Then
            ' When a managed tunnel service already exists, the token box is disabled and
            ' cleared, so CreateSettings receives an empty token in that case.
            If _coordinator.TokenServiceManager.HasManagedDefaultService() Then
                _tokenTextBox.Enabled = False
                _tokenTextBox.Text = ""
                _tokenHelpLabel.Text = "Mövcud tunel servisi istifadə olunacaq. Tokeni yenidən yazmağa ehtiyac yoxdur."
            Else
                _tokenTextBox.Enabled = True
                _tokenHelpLabel.Text = "Tokeni əldə etmək üçün satış etdiyiniz şirkətlə və ya SelviRo komandası ilə əlaqə yaradın. Token yalnız ilk quraşdırmada istifadə olunur və ayarlarda saxlanmır."
            End If
            ' Tunnel mode fills only an empty port with 5080. Local mode, below, replaces an
            ' empty port or the tunnel default 5080 with 80 and keeps any other value.
            ' Example: 5080 becomes 80, while 8080 stays 8080.
            If String.IsNullOrWhiteSpace(_portTextBox.Text) Then _portTextBox.Text = (5080).ToString()
        Else
            _tokenTextBox.Text = ""
            If String.IsNullOrWhiteSpace(_portTextBox.Text) OrElse _portTextBox.Text = (5080).ToString() Then _portTextBox.Text = (80).ToString()
        End If
    End Sub

    ''' <summary>
    ''' Writes the install page summary from _draftSettings, which must already be built. In
    ''' tunnel mode the address line shows PublicUrl, or placeholder text when no hostname was
    ''' entered. It also resets the progress notice and hides the bar.
    ''' </summary>
    Private Sub PrepareInstallSummary()
        Dim modeText As String = If(_draftSettings.AccessMode = PublicAccessMode.TokenTunnel, "Tunel ilə yayım", "Lokal / port ilə yayım")
        Dim addressText As String = If(_draftSettings.AccessMode = PublicAccessMode.TokenTunnel,
            If(String.IsNullOrWhiteSpace(_draftSettings.TokenTunnel.PublicHostname), "Avtomatik / hələ yazılmayıb", _draftSettings.TokenTunnel.PublicUrl),
            "Lokal şəbəkə ünvanı avtomatik hazırlanacaq")
        _installSummaryLabel.Text = "Yayım üsulu: " & modeText & Environment.NewLine &
            "Lokal port: " & _draftSettings.LocalPort.ToString() & Environment.NewLine &
            "Bağlantı: " & addressText & Environment.NewLine & Environment.NewLine &
            "Quraşdırma API fayllarını yeniləyəcək, Windows servisini hazırlayacaq və hostinqi başladacaq."
        SetNotice(_installProgressLabel, "Quraşdırmanı başlatmağa hazırdır.", True)
        If _installProgressBar IsNot Nothing Then _installProgressBar.Visible = False
    End Sub

    ''' <summary>
    ''' Validates the details page in order, port first and then hostname, and asks the
    ''' coordinator to build the settings. Failures are thrown as HostingOperationException so
    ''' callers can show them as warnings.
    ''' </summary>
    Private Function BuildDraftSettings() As HostingSettings
        Dim port As Integer
        ' The text is trimmed before parsing. Example: " 8080 " gives 8080, while "abc", "0"
        ' or "70000" throw.
        If Not Integer.TryParse(_portTextBox.Text.Trim(), port) OrElse port < 1 OrElse port > 65535 Then
            Throw New HostingOperationException("Lokal port 1-65535 aralığında rəqəm olmalıdır.")
        End If

        ' Any state other than the local card being checked is treated as tunnel mode.
        Dim selectedMode = If(_localModeRadio.Checked, PublicAccessMode.StaticIp, PublicAccessMode.TokenTunnel)

        If selectedMode = PublicAccessMode.TokenTunnel AndAlso String.IsNullOrWhiteSpace(_hostnameTextBox.Text) Then
            Throw New HostingOperationException("Tunel ilə yayım üçün xarici ünvanı yazın.")
        End If

        ' The token text is passed through without validation here, so it may be empty, for
        ' example when an existing tunnel service is reused.
        Return _coordinator.CreateSettings(
            selectedMode,
            port,
            _hostnameTextBox.Text,
            _tokenTextBox.Text)
    End Function

    ''' <summary>
    ''' Mirrors the forward skips. Local mode jumped from the mode page straight to details, and
    ''' a "yes, installed" answer jumped over the platform page, so Back follows the same
    ''' shortcuts. All other pages use the wizard's default Back.
    ''' </summary>
    Private Sub Wizard_PrevClick(sender As Object, e As WizardCommandButtonClickEventArgs)
        If e.Page Is _detailsPage AndAlso _localModeRadio.Checked Then
            e.Handled = True
            _wizard.SelectedPage = _modePage
        ElseIf e.Page Is _connectionQuestionPage AndAlso _assistantState.ApplicationInstalled = MobileSetupAnswer.Yes Then
            e.Handled = True
            _wizard.SelectedPage = _appQuestionPage
        End If
    End Sub

    ''' <summary>
    ''' The Help button is relabelled as a skip button and shown only on the assistant pages.
    ''' Each branch records the answer as Skipped, clears that page's cards and moves to the
    ''' page that Next would normally reach.
    ''' </summary>
    Private Sub Wizard_HelpClick(sender As Object, e As DevExpress.XtraWizard.WizardButtonClickEventArgs)
        If e.Page Is _tokenQuestionPage Then
            _assistantState.TokenAcquired = MobileSetupAnswer.Skipped
            ResetAssistantChoiceChecks("token")
            _wizard.SelectedPage = _detailsPage
        ElseIf e.Page Is _appQuestionPage Then
            _assistantState.ApplicationInstalled = MobileSetupAnswer.Skipped
            ResetAssistantChoiceChecks("application")
            _wizard.SelectedPage = _platformPage
        ElseIf e.Page Is _platformPage Then
            _assistantState.Platform = MobileDevicePlatform.Skipped
            ResetAssistantChoiceChecks("platform")
            _wizard.SelectedPage = _connectionQuestionPage
        ElseIf e.Page Is _connectionQuestionPage Then
            _assistantState.ConnectionCompleted = MobileSetupAnswer.Skipped
            ResetAssistantChoiceChecks("connection")
            _wizard.SelectedPage = _readyPage
        End If
    End Sub

    ''' <summary>
    ''' Runs on every page change, including programmatic ones. Pages whose content depends on
    ''' live state take a fresh snapshot or recompute their text here, so direct jumps such as
    ''' ChangeSettings or Help still show current data.
    ''' </summary>
    Private Sub Wizard_SelectedPageChanged(sender As Object, e As DevExpress.XtraWizard.WizardPageChangedEventArgs)
        If _wizard.SelectedPage Is _databasePage Then
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshDatabase(_lastSnapshot)
        ElseIf _wizard.SelectedPage Is _requirementsPage Then
            _lastSnapshot = _coordinator.GetSnapshot()
            ' The requirements page cannot be shown while the database is unusable. Arriving
            ' there in that state bounces back to the database page.
            If Not _lastSnapshot.Database.CanUseForHosting Then
                _wizard.SelectedPage = _databasePage
            Else
                RefreshRequirements(_lastSnapshot)
            End If
        ElseIf _wizard.SelectedPage Is _tokenQuestionPage Then
            PrepareTokenQuestion()
        ElseIf _wizard.SelectedPage Is _detailsPage Then
            UpdateDetailsForMode()
        ElseIf _wizard.SelectedPage Is _appQuestionPage Then
            RefreshAssistantGuidance()
        ElseIf _wizard.SelectedPage Is _platformPage Then
            RefreshAssistantGuidance()
        ElseIf _wizard.SelectedPage Is _connectionQuestionPage Then
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
            RefreshAssistantGuidance()
        ElseIf _wizard.SelectedPage Is _readyPage Then
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
        End If
    End Sub

    ''' <summary>
    ''' Restyles the wizard's command buttons on every customisation pass and positions them
    ''' from the right edge. Back is shown only where the page allows it, and Help only on
    ''' assistant pages.
    ''' </summary>
    Private Sub Wizard_CustomizeCommandButtons(sender As Object, e As CustomizeCommandButtonsEventArgs)
        StyleWizardCommandButton(e.NextButton, "Davam et  ›", 128, Color.FromArgb(37, 99, 235), Color.White)
        StyleWizardCommandButton(e.PrevButton, "‹  Geri", 108, Color.FromArgb(248, 250, 252), Color.FromArgb(51, 65, 85))
        StyleWizardCommandButton(e.HelpButton, "Keç", 92, Color.FromArgb(255, 247, 237), Color.FromArgb(154, 52, 18))
        StyleWizardCommandButton(e.CancelButton, "Ləğv et", 108, Color.White, Color.FromArgb(100, 116, 139))
        StyleWizardCommandButton(e.FinishButton, "Tamamla", 118, Color.FromArgb(22, 163, 74), Color.White)

        If e.PrevButton IsNot Nothing Then
            e.PrevButton.Visible = If(e.Page IsNot Nothing, e.Page.AllowBack, False)
        End If

        If e.HelpButton IsNot Nothing Then
            e.HelpButton.Visible = IsAssistantPage(e.Page)
        End If

        ' Example positions for a 1000 px wide wizard, where the usable width is 984: Cancel
        ' at 876, Next at 738, Finish at 748 (Next and Finish share a slot), Back at 620. The
        ' 390 px floor keeps Back at x ≥ 26 on very narrow windows.
        Dim buttonY As Integer = If(e.NextButton IsNot Nothing, e.NextButton.Location.Y, 8)
        Dim wizardClientWidth As Integer = Math.Max(390, _wizard.ClientSize.Width - 16)
        SetWizardButtonLocation(e.CancelButton, wizardClientWidth - 108, buttonY)
        SetWizardButtonLocation(e.NextButton, wizardClientWidth - 108 - 10 - 128, buttonY)
        SetWizardButtonLocation(e.FinishButton, wizardClientWidth - 108 - 10 - 118, buttonY)
        SetWizardButtonLocation(e.PrevButton, wizardClientWidth - 108 - 10 - 128 - 10 - 108, buttonY)
        SetWizardButtonLocation(e.HelpButton, 18, buttonY)
        EnsureSupportButtons(e, buttonY)
    End Sub

    ''' <summary>
    ''' Adds three utility buttons to the wizard's own footer. The footer is found as the parent
    ''' of the Help button, or of Cancel when Help has no button. The three buttons are created
    ''' once and re-added whenever the wizard rebuilds its footer.
    ''' </summary>
    Private Sub EnsureSupportButtons(e As CustomizeCommandButtonsEventArgs, buttonY As Integer)
        Dim footer As Control = Nothing
        If e.HelpButton IsNot Nothing AndAlso e.HelpButton.Button IsNot Nothing Then
            footer = e.HelpButton.Button.Parent
        ElseIf e.CancelButton IsNot Nothing AndAlso e.CancelButton.Button IsNot Nothing Then
            footer = e.CancelButton.Button.Parent
        End If

        If footer Is Nothing Then Return

        ' The buttons are created lazily, so their fields stay Nothing until the first
        ' customisation pass. Other methods therefore test them for Nothing before use.
        If _printAgentButton Is Nothing Then
            _printAgentButton = CreateButton("Print Agent yüklə", 150)
            _printAgentButton.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            _printAgentButton.Appearance.BackColor = Color.FromArgb(15, 118, 110)
            _printAgentButton.Appearance.ForeColor = Color.White
            _printAgentButton.Appearance.BorderColor = Color.FromArgb(15, 118, 110)
            _printAgentButton.Cursor = Cursors.Hand
            AddHandler _printAgentButton.Click, AddressOf PrintAgentButton_Click
        End If

        If _repairHostingButton Is Nothing Then
            _repairHostingButton = CreateButton("Hostingi bərpa et", 170)
            _repairHostingButton.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            _repairHostingButton.Appearance.BackColor = Color.FromArgb(37, 99, 235)
            _repairHostingButton.Appearance.ForeColor = Color.White
            _repairHostingButton.Appearance.BorderColor = Color.FromArgb(37, 99, 235)
            _repairHostingButton.Cursor = Cursors.Hand
            _repairHostingButton.ToolTip = "Tunel tokenini qoruyaraq köhnə hosting qovluğunu tam silir və sistemi sıfırdan qurur."
            AddHandler _repairHostingButton.Click, AddressOf RepairHostingButton_Click
        End If

        If _diagnosticsButton Is Nothing Then
            _diagnosticsButton = CreateButton("Diaqnostika", 155, True)
            _diagnosticsButton.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            _diagnosticsButton.Appearance.BackColor = Color.White
            _diagnosticsButton.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
            _diagnosticsButton.Appearance.BorderColor = Color.FromArgb(147, 197, 253)
            _diagnosticsButton.Cursor = Cursors.Hand
            _diagnosticsButton.ToolTip = "Servis, API, SQL, tunel, domen və xarici bağlantını ayrı-ayrılıqda yoxlayır."
            AddHandler _diagnosticsButton.Click, AddressOf DiagnosticsButton_Click
        End If

        ' The button is moved only when its parent differs, so repeated passes do not keep
        ' re-adding it.
        If _printAgentButton.Parent IsNot footer Then footer.Controls.Add(_printAgentButton)
        If _repairHostingButton.Parent IsNot footer Then footer.Controls.Add(_repairHostingButton)
        If _diagnosticsButton.Parent IsNot footer Then footer.Controls.Add(_diagnosticsButton)
        ' The buttons start after the visible Help button, at x 120, or at x 18 without it.
        ' Print agent, repair and diagnostics sit at x, x+160 and x+340 respectively.
        ' BringToFront keeps them above the wizard's own controls.
        Dim utilityX As Integer = If(e.HelpButton IsNot Nothing AndAlso e.HelpButton.Visible, 120, 18)
        _printAgentButton.Location = New Point(utilityX, buttonY)
        _printAgentButton.Size = New Size(150, 38)
        _printAgentButton.Visible = True
        _printAgentButton.Enabled = Not _isBusy
        _printAgentButton.BringToFront()
        _repairHostingButton.Location = New Point(utilityX + 160, buttonY)
        _repairHostingButton.Size = New Size(170, 38)
        _repairHostingButton.Visible = True
        ' Repair needs an existing configuration as well as an idle form.
        _repairHostingButton.Enabled = Not _isBusy AndAlso _lastSnapshot IsNot Nothing AndAlso _lastSnapshot.IsConfigured
        _repairHostingButton.BringToFront()
        _diagnosticsButton.Location = New Point(utilityX + 340, buttonY)
        _diagnosticsButton.Size = New Size(155, 38)
        _diagnosticsButton.Visible = True
        _diagnosticsButton.Enabled = Not _isBusy
        _diagnosticsButton.BringToFront()
    End Sub

    ''' <summary>
    ''' Opens the print agent download address with shell execution, which hands it to the
    ''' default browser. If that fails, the address is shown in an error box so it can be copied
    ''' by hand.
    ''' </summary>
    Private Sub PrintAgentButton_Click(sender As Object, e As EventArgs)
        Const printAgentDownloadUrl As String = "https://downloads.example/Selviro.Magaza.PrintAgent.exe"
        Try
            Process.Start(New ProcessStartInfo(printAgentDownloadUrl) With {.UseShellExecute = True})
        Catch
            MessageBox.Show("Print Agent yükləmə linki brauzerdə açıla bilmədi." & Environment.NewLine & Environment.NewLine & printAgentDownloadUrl,
                            "SelviRo Print Agent", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function IsAssistantPage(page As BaseWizardPage) As Boolean
        Return page Is _tokenQuestionPage OrElse page Is _appQuestionPage OrElse page Is _platformPage OrElse page Is _connectionQuestionPage
    End Function

    ''' <summary>
    ''' The stored Location and the actual button position are kept in step, and negative
    ''' coordinates are clamped to 0.
    ''' </summary>
    Private Shared Sub SetWizardButtonLocation(info As ButtonInfo, x As Integer, y As Integer)
        If info Is Nothing OrElse info.Button Is Nothing Then Return
        info.Location = New Point(Math.Max(0, x), Math.Max(0, y))
        info.Button.Location = info.Location
    End Sub

    ''' <summary>
    ''' Gives a wizard button a fixed 38 px height and a minimum width. A button with white text
    ''' uses its background as the border colour, so filled buttons show no grey outline.
    ''' </summary>
    Private Shared Sub StyleWizardCommandButton(info As ButtonInfo, text As String, width As Integer, backColor As Color, foreColor As Color)
        If info Is Nothing OrElse info.Button Is Nothing Then Return
        info.Text = text
        With info.Button
            .Cursor = Cursors.Hand
            .Width = width
            .Height = 38
            .MinimumSize = New Size(width, 38)
            .Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
            .Appearance.BackColor = backColor
            .Appearance.ForeColor = foreColor
            .Appearance.BorderColor = If(foreColor = Color.White, backColor, Color.FromArgb(148, 163, 184))
            .AppearanceDisabled.BackColor = Color.FromArgb(241, 245, 249)
            .AppearanceDisabled.ForeColor = Color.FromArgb(148, 163, 184)
            .AppearanceDisabled.BorderColor = Color.FromArgb(203, 213, 225)
            .LookAndFeel.UseDefaultLookAndFeel = False
            .LookAndFeel.Style = LookAndFeelStyle.Flat
        End With
    End Sub

    ''' <summary>
    ''' Progress callback for the prerequisite install. A percentage gives a determinate bar,
    ''' the Completed stage pins the bar at 100, and anything else shows a marquee. The notice
    ''' turns green only at Completed and is a warning otherwise.
    ''' </summary>
    Private Sub UpdateRequirementOperationProgress(info As HostingOperationProgress)
        If info Is Nothing Then Return
        _requirementsProgressBar.Visible = True
        If info.HasPercentage Then
            _requirementsProgressBar.Style = ProgressBarStyle.Blocks
            _requirementsProgressBar.MarqueeAnimationSpeed = 0
            _requirementsProgressBar.Minimum = 0
            _requirementsProgressBar.Maximum = 100
            _requirementsProgressBar.Value = info.Percentage
        ElseIf info.Stage = HostingOperationStage.Completed Then
            _requirementsProgressBar.Style = ProgressBarStyle.Blocks
            _requirementsProgressBar.MarqueeAnimationSpeed = 0
            _requirementsProgressBar.Minimum = 0
            _requirementsProgressBar.Maximum = 100
            _requirementsProgressBar.Value = 100
        Else
            _requirementsProgressBar.Style = ProgressBarStyle.Marquee
            _requirementsProgressBar.MarqueeAnimationSpeed = 28
        End If
        Dim isCompleted As Boolean = info.Stage = HostingOperationStage.Completed
        SetNotice(_requirementsMessageLabel, info.Message, isCompleted, Not isCompleted)
    End Sub

    ''' <summary>
    ''' Reopens the wizard for reconfiguration. The token answer is cleared, the last known
    ''' settings are reloaded, and the database check is repainted before jumping to the first
    ''' page.
    ''' </summary>
    Private Sub ChangeSettingsButton_Click(sender As Object, e As EventArgs)
        If _isBusy Then Return
        _assistantState.TokenAcquired = MobileSetupAnswer.Unanswered
        ResetAssistantChoiceChecks("token")
        ' The last snapshot is preferred, and a fresh one is fetched only when none exists
        ' yet.
        LoadSettingsIntoWizard((If(_lastSnapshot, _coordinator.GetSnapshot())).Settings)
        _lastSnapshot = _coordinator.GetSnapshot()
        RefreshDatabase(_lastSnapshot)
        _wizard.SelectedPage = _databasePage
    End Sub

    ''' <summary>
    ''' Copies saved settings into the mode cards and fields. Null settings become a default
    ''' HostingSettings. The draft is cleared so the next install rebuilds from these fields.
    ''' </summary>
    Private Sub LoadSettingsIntoWizard(settings As HostingSettings)
        If settings Is Nothing Then settings = New HostingSettings()
        _tokenModeRadio.Checked = settings.AccessMode <> PublicAccessMode.StaticIp
        _localModeRadio.Checked = settings.AccessMode = PublicAccessMode.StaticIp
        ' Unlike LoadCurrentConfiguration, only a non-positive port falls back to 5080 here.
        _portTextBox.Text = If(settings.LocalPort > 0, settings.LocalPort, 5080).ToString()
        _hostnameTextBox.Text = settings.TokenTunnel.PublicHostname
        _tokenTextBox.Text = ""
        _draftSettings = Nothing
        UpdateModeChoiceVisuals()
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Opens the support contact dialog modally over this form. Any failure to open it is shown
    ''' as an error box instead of escaping the click handler.
    ''' </summary>
    Private Sub ContactSupportButton_Click(sender As Object, e As EventArgs)
        Try
            Using dialog As New SupportContactForm()
                dialog.ShowDialog(Me)
            End Using
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Bizə yazın paneli açılmadı: " & ex.Message, "Bizə yazın", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the two mode cards mutually exclusive by hand, because they sit in different
    ''' wrapper panels. It then refreshes their visuals and the page description, drops the
    ''' stale draft and recomputes navigation.
    ''' </summary>
    Private Sub ModeChoice_CheckedChanged(sender As Object, e As EventArgs)
        ' Nested events raised by the unchecking below return here.
        If _isUpdatingModeSelection Then Return
        Dim selectedChoice = TryCast(sender, RadioButton)
        If selectedChoice IsNot Nothing AndAlso selectedChoice.Checked Then
            _isUpdatingModeSelection = True
            Try
                If selectedChoice Is _tokenModeRadio Then
                    _localModeRadio.Checked = False
                ElseIf selectedChoice Is _localModeRadio Then
                    _tokenModeRadio.Checked = False
                End If
            Finally
                _isUpdatingModeSelection = False
            End Try
        End If
        ' This runs on both the checked and the unchecked event, so both cards always end up
        ' repainted.
        UpdateModeChoiceVisuals()
        If _tokenModeRadio.Checked OrElse _localModeRadio.Checked Then
            _modePage.DescriptionText = "✓ Yayım üsulu seçildi. İndi aşağıdakı mavi 'Davam et ›' düyməsini basın."
        Else
            _modePage.DescriptionText = "Kartlardan birini seçin. Seçim etmədən davam etmək mümkün deyil."
        End If
        ' The draft is dropped so a new mode cannot reuse settings built for the old one.
        _draftSettings = Nothing
        UpdateNavigationState()
    End Sub

    Private Sub UpdateModeChoiceVisuals()
        UpdateModeChoiceVisual(_tokenModeRadio)
        UpdateModeChoiceVisual(_localModeRadio)
    End Sub

    ''' <summary>
    ''' Rebuilds a mode card's text from the base text in Tag, prefixed with a selected or
    ''' click-to-select header. It also switches border, colour and font. Using Tag as the
    ''' source stops the header from being added twice.
    ''' </summary>
    Private Shared Sub UpdateModeChoiceVisual(choice As RadioButton)
        If choice Is Nothing Then Return
        Dim baseText As String = TryCast(choice.Tag, String)
        If String.IsNullOrWhiteSpace(baseText) Then baseText = choice.Text
        If choice.Checked Then
            choice.Text = "✓  SEÇİLDİ" & Environment.NewLine & Environment.NewLine & baseText
            choice.FlatAppearance.BorderColor = Color.FromArgb(37, 99, 235)
            choice.FlatAppearance.BorderSize = 3
            choice.FlatAppearance.CheckedBackColor = Color.FromArgb(219, 234, 254)
            choice.ForeColor = Color.FromArgb(30, 64, 175)
            choice.Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)
        Else
            choice.Text = "SEÇMƏK ÜÇÜN KARTA KLİK EDİN" & Environment.NewLine & Environment.NewLine & baseText
            choice.FlatAppearance.BorderColor = CardBorder
            choice.FlatAppearance.BorderSize = 1
            choice.ForeColor = Color.FromArgb(30, 41, 59)
            choice.Font = New Font("Segoe UI", 10.5F, FontStyle.Regular)
        End If
        choice.Invalidate()
    End Sub

    ''' <summary>
    ''' Repaints the ready page from a snapshot. It sets the headline, mode, addresses and
    ''' button states, then a completion message or the list of reasons for not being ready, and
    ''' finally both kinds of QR.
    ''' </summary>
    Private Sub RefreshReady(snapshot As HostingSetupSnapshot)
        _readyStatusLabel.Text = If(snapshot.IsReady, "✓ Təbriklər — hosting və mobil bağlantı hazırdır", "Hosting diqqət tələb edir")
        _readyStatusLabel.ForeColor = If(snapshot.IsReady, SuccessColor, ErrorColor)
        _readyModeLabel.Text = If(snapshot.Settings.AccessMode = PublicAccessMode.TokenTunnel, "Tunel ilə yayım", "Lokal / port ilə yayım")
        _readyLocalUrlLabel.Text = DisplayAddress(snapshot.LocalUrl)
        _readyPublicUrlLabel.Text = DisplayAddress(snapshot.PublicUrl)
        _updateApiButton.Enabled = Not _isBusy AndAlso snapshot.Database.CanUseForHosting
        If _diagnosticsButton IsNot Nothing Then _diagnosticsButton.Enabled = Not _isBusy
        _openAddressButton.Enabled = Not String.IsNullOrWhiteSpace(snapshot.PublicUrl) OrElse Not String.IsNullOrWhiteSpace(snapshot.LocalUrl)
        _changeSettingsButton.Text = If(snapshot.IsReady, "Ayarları dəyiş", "Quraşdırmanı bərpa et")
        If _repairHostingButton IsNot Nothing Then _repairHostingButton.Enabled = Not _isBusy AndAlso snapshot.IsConfigured

        If snapshot.IsReady Then
            SetNotice(_readyMessageLabel, BuildCompletionMessage(), True)
        Else
            ' Reasons are joined with " · ". Runtime and package problems are listed only when
            ' the database is usable, so a database failure is not buried. Example: runtime
            ' missing and not configured gives ".NET 8 hazır deyil · quraşdırma
            ' tamamlanmayıb", plus the service and tunnel entries when those are down.
            Dim reasons As New List(Of String)()
            If Not snapshot.Database.CanUseForHosting Then reasons.Add(snapshot.Database.Message)
            If snapshot.Database.CanUseForHosting AndAlso Not snapshot.Dependency.IsInstalled Then reasons.Add(".NET 8 hazır deyil")
            If snapshot.Database.CanUseForHosting AndAlso Not snapshot.ApiPackageAvailable Then reasons.Add("API paketi yoxdur")
            If Not snapshot.IsConfigured Then reasons.Add("quraşdırma tamamlanmayıb")
            If Not snapshot.ServiceRunning Then reasons.Add("hosting servisi işləmir")
            If Not snapshot.TunnelRunning Then reasons.Add("tunel servisi işləmir")
            If Not String.IsNullOrWhiteSpace(snapshot.LastError) Then reasons.Add(snapshot.LastError)
            SetNotice(_readyMessageLabel, String.Join(" · ", reasons), False)
        End If

        RefreshQr(snapshot.PublicUrl, snapshot.IsReady)
        RefreshStoreDownloadQrs(snapshot.IsReady)
    End Sub

    ''' <summary>
    ''' Prepares the connection QR. It needs ready hosting and a payload from
    ''' HostingQrPayloadBuilder, and it checks that the payload renders to a non-empty bitmap.
    ''' Only then is the payload stored and the open button enabled.
    ''' </summary>
    Private Sub RefreshQr(publicUrl As String, hostingReady As Boolean)
        If Not hostingReady Then
            SetConnectionQrUnavailable("Hosting və ya tunel hazır deyil.")
            Return
        End If

        Dim payload As String = ""
        Dim databaseName As String = ""
        Dim failureMessage As String = ""
        If Not HostingQrPayloadBuilder.TryBuild(publicUrl, payload, databaseName, failureMessage) Then
            SetConnectionQrUnavailable(failureMessage)
            Return
        End If

        ' The test render runs only when the payload changed or the button is still disabled.
        ' A timer tick every five seconds with the same payload therefore skips the rendering.
        If Not String.Equals(_lastQrPayload, payload, StringComparison.Ordinal) OrElse Not _openConnectionQrButton.Enabled Then
            Try
                ' The validation bitmap is disposed at once. The dialog receives the payload
                ' text, not this image.
                Using validationBitmap = QrCodeBitmapRenderer.RenderText(payload, 128, 4)
                    If validationBitmap.Width <= 0 OrElse validationBitmap.Height <= 0 Then
                        Throw New InvalidOperationException("QR şəkli yaradıla bilmədi.")
                    End If
                End Using
            Catch ex As Exception
                SetConnectionQrUnavailable("Bağlantı QR-si yaradıla bilmədi.")
                Return
            End Try
        End If

        _lastQrPayload = payload
        _connectionDatabaseName = databaseName
        _connectionQrMessage = ""
        _openConnectionQrButton.Enabled = True
        _connectionQrStateLabel.Text = "Bağlantı QR-si hazırdır. Tətbiqi yüklədikdən sonra bu düyməni açın."
        _connectionQrStateLabel.ForeColor = SuccessColor
    End Sub

    ''' <summary>
    ''' The single path for "no connection QR". It clears the payload and database name, stores
    ''' the message (with a default when blank) for the assistant page, disables the button and
    ''' shows the message in red.
    ''' </summary>
    Private Sub SetConnectionQrUnavailable(message As String)
        _lastQrPayload = ""
        _connectionDatabaseName = ""
        _connectionQrMessage = If(String.IsNullOrWhiteSpace(message), "Bağlantı QR-si hazır deyil.", message)
        If _openConnectionQrButton IsNot Nothing Then _openConnectionQrButton.Enabled = False
        If _connectionQrStateLabel IsNot Nothing Then
            _connectionQrStateLabel.Text = _connectionQrMessage
            _connectionQrStateLabel.ForeColor = ErrorColor
        End If
    End Sub

    ''' <summary>
    ''' When no validated payload exists, the stored reason is shown instead of opening an empty
    ''' dialog.
    ''' </summary>
    Private Sub OpenConnectionQrButton_Click(sender As Object, e As EventArgs)
        If String.IsNullOrWhiteSpace(_lastQrPayload) Then
            SetConnectionQrUnavailable(If(String.IsNullOrWhiteSpace(_connectionQrMessage), "Hosting və tunel hazır olduqda bağlantı QR-si açılacaq.", _connectionQrMessage))
            Return
        End If
        Using dialog As New HostingConnectionQrForm(_lastQrPayload, _connectionDatabaseName)
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Shows the store download QR cards. They display placeholders until hosting is ready;
    ''' after that the App Store code is rendered, and the Play Store card gets a code only when
    ''' its address is set.
    ''' </summary>
    Private Sub RefreshStoreDownloadQrs(hostingReady As Boolean)
        If _appStoreQrCard Is Nothing Then Return
        _appStoreQrCard.Visible = True
        _playStoreQrCard.Visible = True

        If Not hostingReady Then
            SetQrPlaceholder(_appStoreQrPictureBox, "Hazır deyil", True)
            SetQrPlaceholder(_playStoreQrPictureBox, "Hazır deyil", True)
            _appStoreQrStatusLabel.Text = "Hosting hazır olduqda yükləmə QR-si göstəriləcək."
            _appStoreQrStatusLabel.ForeColor = Color.FromArgb(100, 116, 139)
            _playStoreQrStatusLabel.Text = "Play Store versiyası hələ hazır deyil."
            _playStoreQrStatusLabel.ForeColor = Color.FromArgb(100, 116, 139)
            Return
        End If

        EnsureStoreQrCode("https://apps.apple.com/us/app/selviro-magaza/id6785372687", _appStoreQrPictureBox, _appStoreQrStatusLabel, "iPhone üçün SelviRo Mağaza tətbiqini yükləmək üçün skan edin.")
        Const androidUrl As String = ""
        If String.IsNullOrWhiteSpace(androidUrl) Then
            SetQrPlaceholder(_playStoreQrPictureBox, "Hazır deyil", True)
            _playStoreQrStatusLabel.Text = "Play Store versiyası hələ hazır deyil."
            _playStoreQrStatusLabel.ForeColor = Color.FromArgb(100, 116, 139)
        Else
            EnsureStoreQrCode(androidUrl, _playStoreQrPictureBox, _playStoreQrStatusLabel, "Android üçün SelviRo Mağaza tətbiqini yükləmək üçün skan edin.")
        End If
    End Sub

    ''' <summary>
    ''' Renders the QR only when the box has no image yet, so repeated refreshes keep the
    ''' existing bitmap. Rendering uses the box width, 140 px. A failure clears the image and
    ''' reports the error on the label instead of throwing.
    ''' </summary>
    Private Shared Sub EnsureStoreQrCode(url As String, pictureBox As PictureBox, statusLabel As Label, readyMessage As String)
        If pictureBox Is Nothing OrElse statusLabel Is Nothing OrElse String.IsNullOrWhiteSpace(url) Then Return
        Try
            SetQrPlaceholder(pictureBox, "", False)
            If pictureBox.Image Is Nothing Then pictureBox.Image = QrCodeBitmapRenderer.RenderText(url, pictureBox.Width, 4)
            statusLabel.Text = readyMessage
            statusLabel.ForeColor = SuccessColor
        Catch ex As Exception
            ClearPictureBoxImage(pictureBox)
            statusLabel.Text = "Yükləmə QR-si yaradılmadı."
            statusLabel.ForeColor = ErrorColor
        End Try
    End Sub

    ''' <summary>
    ''' Swaps between the placeholder label held in Tag and the picture box. Showing the
    ''' placeholder also disposes the current image, so a later EnsureStoreQrCode renders a
    ''' fresh one.
    ''' </summary>
    Private Shared Sub SetQrPlaceholder(pictureBox As PictureBox, text As String, visible As Boolean)
        If pictureBox Is Nothing Then Return
        Dim placeholder = TryCast(pictureBox.Tag, Label)
        If placeholder Is Nothing Then Return
        If visible Then
            ClearPictureBoxImage(pictureBox)
            placeholder.Text = text
        End If
        placeholder.Visible = visible
        pictureBox.Visible = Not visible
    End Sub

    ''' <summary>
    ''' The image is detached before it is disposed, so the picture box never paints a disposed
    ''' bitmap.
    ''' </summary>
    Private Shared Sub ClearPictureBoxImage(pictureBox As PictureBox)
        If pictureBox Is Nothing OrElse pictureBox.Image Is Nothing Then Return
        Dim previousImage = pictureBox.Image
        pictureBox.Image = Nothing
        previousImage.Dispose()
    End Sub

    ''' <summary>
    ''' Opens the public address when there is one, otherwise the local one, in the default
    ''' browser. With neither address it does nothing.
    ''' </summary>
    Private Sub OpenAddressButton_Click(sender As Object, e As EventArgs)
        If _lastSnapshot Is Nothing Then _lastSnapshot = _coordinator.GetSnapshot()
        Dim targetUrl As String = If(Not String.IsNullOrWhiteSpace(_lastSnapshot.PublicUrl), _lastSnapshot.PublicUrl, _lastSnapshot.LocalUrl)
        If String.IsNullOrWhiteSpace(targetUrl) Then Return
        Try
            Process.Start(New ProcessStartInfo(targetUrl) With {.UseShellExecute = True})
        Catch ex As Exception
            DevExpress.XtraEditors.XtraMessageBox.Show("Ünvan açıla bilmədi: " & ex.Message, "GalteLin")
        End Try
    End Sub

    ''' <summary>
    ''' Opens the tunnel services dialog over the shared token service manager, then re-applies
    ''' the details layout, because adding or removing a service changes whether a token is
    ''' needed.
    ''' </summary>
    Private Sub TokenServicesButton_Click(sender As Object, e As EventArgs)
        Using dialog As New HostingTokenServicesForm(_coordinator.TokenServiceManager)
            dialog.ShowDialog(Me)
        End Using
        UpdateDetailsForMode()
    End Sub

    ''' <summary>
    ''' Live polling runs only on the two pages that show service state, and only while idle.
    ''' The connection page also re-runs the assistant guidance, so its QR button follows the
    ''' refreshed payload.
    ''' </summary>
    Private Sub RefreshTimer_Tick(sender As Object, e As EventArgs)
        If _isBusy OrElse (_wizard.SelectedPage IsNot _readyPage AndAlso _wizard.SelectedPage IsNot _connectionQuestionPage) Then Return
        _lastSnapshot = _coordinator.GetSnapshot()
        RefreshReady(_lastSnapshot)
        If _wizard.SelectedPage Is _connectionQuestionPage Then RefreshAssistantGuidance()
    End Sub

    ''' <summary>
    ''' Shared layout for assistant questions: a small header, the question, an explanation, one
    ''' equal-width column per option, and an optional footer. Each option gets its own holder
    ''' panel, which is why exclusivity comes from _assistantChoiceGroups.
    ''' </summary>
    Private Sub PopulateAssistantQuestionPage(page As WizardPage, eyebrow As String, question As String, explanation As String, options() As RadioButton, footer As Control)
        Dim content = CreatePageContent()
        Dim card = CreateCard()
        card.Dock = DockStyle.Top
        ' Three-option pages get a 500 px card; others get 470 px.
        card.Height = If(options.Length >= 3, 500, 470)
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 5, .Padding = New Padding(28, 24, 28, 24), .BackColor = Color.White}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 32.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 68.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 92.0F))
        layout.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = eyebrow, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font("Segoe UI", 9.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(14, 116, 144)}, 0, 0)
        layout.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = question, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font("Segoe UI", 18.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(15, 23, 42)}, 0, 1)
        layout.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = explanation, .TextAlign = ContentAlignment.TopLeft, .Font = New Font("Segoe UI", 10.5F), .ForeColor = Color.FromArgb(71, 85, 105)}, 0, 2)
        Dim choices As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = Math.Max(1, options.Length), .RowCount = 1, .Margin = New Padding(0, 8, 0, 10)}
        choices.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        For column As Integer = 0 To choices.ColumnCount - 1
            choices.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / choices.ColumnCount))
        Next
        For index As Integer = 0 To options.Length - 1
            Dim holder As New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(6), .BackColor = Color.White}
            holder.Controls.Add(options(index))
            choices.Controls.Add(holder, index, 0)
        Next
        layout.Controls.Add(choices, 0, 3)
        If footer IsNot Nothing Then
            footer.Dock = DockStyle.Fill
            layout.Controls.Add(footer, 0, 4)
        End If
        card.Controls.Add(layout)
        content.Controls.Add(card)
        page.Controls.Add(content)
    End Sub

    ''' <summary>
    ''' Creates an assistant card, stores its group, value and base text in an
    ''' AssistantChoiceTag, and registers it under its group key. The group list is created the
    ''' first time a key appears.
    ''' </summary>
    Private Function CreateAssistantChoice(groupKey As String, valueKey As String, title As String, badge As String, description As String) As RadioButton
        Dim baseText As String = title & Environment.NewLine & badge & Environment.NewLine & Environment.NewLine & description
        Dim choice As New RadioButton() With {
            .Dock = DockStyle.Fill,
            .Appearance = System.Windows.Forms.Appearance.Button,
            .FlatStyle = FlatStyle.Flat,
            .Text = baseText,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(20),
            .Font = New Font("Segoe UI Semibold", 10.75F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(30, 41, 59),
            .Cursor = Cursors.Hand
        }
        choice.FlatAppearance.BorderColor = CardBorder
        choice.FlatAppearance.MouseOverBackColor = Color.FromArgb(248, 250, 252)
        choice.FlatAppearance.CheckedBackColor = Color.FromArgb(236, 254, 255)
        choice.Tag = New AssistantChoiceTag() With {.GroupKey = groupKey, .ValueKey = valueKey, .BaseText = baseText}
        Dim group As List(Of RadioButton) = Nothing
        If Not _assistantChoiceGroups.TryGetValue(groupKey, group) Then
            group = New List(Of RadioButton)()
            _assistantChoiceGroups.Add(groupKey, group)
        End If
        group.Add(choice)
        ' Every card shares one handler, which uses the tag's group key to find and uncheck
        ' its siblings.
        AddHandler choice.CheckedChanged, AddressOf AssistantChoice_CheckedChanged
        UpdateAssistantChoiceVisual(choice)
        Return choice
    End Function

    ''' <summary>
    ''' Builds an assistant footer: the notice alone in one column, or the notice plus a 220 px
    ''' button column when buttons are supplied. Buttons are right-aligned by flowing right to
    ''' left.
    ''' </summary>
    Private Shared Function CreateAssistantFooter(notice As Label, ParamArray buttons() As Control) As Panel
        Dim footer As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.White}
        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = If(buttons IsNot Nothing AndAlso buttons.Length > 0, 2, 1),
            .RowCount = 1
        }
        With layout
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
            If .ColumnCount = 2 Then .ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 220.0F))
        End With
        notice.Dock = DockStyle.Fill
        notice.Margin = New Padding(0, 8, 10, 8)
        layout.Controls.Add(notice, 0, 0)
        If buttons IsNot Nothing AndAlso buttons.Length > 0 Then
            Dim actionRow = CreateButtonRow(buttons)
            actionRow.FlowDirection = FlowDirection.RightToLeft
            actionRow.Padding = New Padding(0, 20, 0, 0)
            layout.Controls.Add(actionRow, 1, 0)
        End If
        footer.Controls.Add(layout)
        Return footer
    End Function

    ''' <summary>
    ''' Makes a checked card the only checked card in its group and records the answer, all
    ''' under the guard so sibling unchecks are ignored. Guidance and navigation are refreshed
    ''' only after the guard is released.
    ''' </summary>
    Private Sub AssistantChoice_CheckedChanged(sender As Object, e As EventArgs)
        If _isUpdatingAssistantSelection Then Return
        Dim selected = TryCast(sender, RadioButton)
        ' Uncheck events are ignored; only the card that became checked drives the update.
        If selected Is Nothing OrElse Not selected.Checked Then Return
        Dim tag = TryCast(selected.Tag, AssistantChoiceTag)
        If tag Is Nothing Then Return

        _isUpdatingAssistantSelection = True
        Try
            Dim group As List(Of RadioButton) = Nothing
            If _assistantChoiceGroups.TryGetValue(tag.GroupKey, group) Then
                For Each choice In group
                    If choice IsNot selected Then choice.Checked = False
                    UpdateAssistantChoiceVisual(choice)
                Next
            End If
            ' The answer is stored before visuals and guidance run, because
            ' RefreshAssistantGuidance and UpdateNavigationState read _assistantState.
            UpdateAssistantState(tag.GroupKey, tag.ValueKey)
            UpdateAssistantChoiceVisual(selected)
        Finally
            _isUpdatingAssistantSelection = False
        End Try

        RefreshAssistantGuidance()
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Maps a card's keys to the assistant state. Any platform value other than "ios" or
    ''' "android" is recorded as Both. An unknown group key changes nothing.
    ''' </summary>
    Private Sub UpdateAssistantState(groupKey As String, valueKey As String)
        Select Case groupKey.ToLowerInvariant()
            Case "token"
                _assistantState.TokenAcquired = If(valueKey = "yes", MobileSetupAnswer.Yes, MobileSetupAnswer.No)
            Case "application"
                _assistantState.ApplicationInstalled = If(valueKey = "yes", MobileSetupAnswer.Yes, MobileSetupAnswer.No)
            Case "platform"
                Select Case valueKey
                    Case "ios"
                        _assistantState.Platform = MobileDevicePlatform.Ios
                    Case "android"
                        _assistantState.Platform = MobileDevicePlatform.Android
                    Case Else
                        _assistantState.Platform = MobileDevicePlatform.Both
                End Select
            Case "connection"
                _assistantState.ConnectionCompleted = If(valueKey = "yes", MobileSetupAnswer.Yes, MobileSetupAnswer.No)
        End Select
    End Sub

    ''' <summary>
    ''' Same idea as UpdateModeChoiceVisual, but for assistant cards. It rebuilds the text from
    ''' the tag's BaseText with a selected header when checked and uses teal accents. Cards
    ''' without an AssistantChoiceTag are left untouched.
    ''' </summary>
    Private Shared Sub UpdateAssistantChoiceVisual(choice As RadioButton)
        If choice Is Nothing Then Return
        Dim tag = TryCast(choice.Tag, AssistantChoiceTag)
        If tag Is Nothing Then Return
        If choice.Checked Then
            choice.Text = "✓  SEÇİLDİ" & Environment.NewLine & Environment.NewLine & tag.BaseText
            choice.FlatAppearance.BorderColor = Color.FromArgb(8, 145, 178)
            choice.FlatAppearance.BorderSize = 3
            choice.FlatAppearance.CheckedBackColor = Color.FromArgb(236, 254, 255)
            choice.ForeColor = Color.FromArgb(14, 116, 144)
            choice.Font = New Font("Segoe UI Semibold", 11.0F, FontStyle.Bold)
        Else
            choice.Text = tag.BaseText
            choice.FlatAppearance.BorderColor = CardBorder
            choice.FlatAppearance.BorderSize = 1
            choice.ForeColor = Color.FromArgb(30, 41, 59)
            choice.Font = New Font("Segoe UI Semibold", 10.75F, FontStyle.Bold)
        End If
        choice.Invalidate()
    End Sub

    ''' <summary>
    ''' Unchecks every card in the named groups without recording answers, because the guard is
    ''' held. Unknown keys are skipped. The answers in _assistantState are not changed here;
    ''' callers reset them separately.
    ''' </summary>
    Private Sub ResetAssistantChoiceChecks(ParamArray groupKeys() As String)
        _isUpdatingAssistantSelection = True
        Try
            For Each key In groupKeys
                Dim group As List(Of RadioButton) = Nothing
                If Not _assistantChoiceGroups.TryGetValue(key, group) Then Continue For
                For Each choice In group
                    choice.Checked = False
                    UpdateAssistantChoiceVisual(choice)
                Next
            Next
        Finally
            _isUpdatingAssistantSelection = False
        End Try
        ' Runs after the guard is released, so Next reflects the assistant state that callers
        ' set before or after the reset.
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' An existing managed tunnel service means no token is needed. "Yes" is preselected so
    ''' Next is available immediately; otherwise the guidance is drawn from whatever answer is
    ''' already stored.
    ''' </summary>
    Private Sub PrepareTokenQuestion()
        If _coordinator.TokenServiceManager.HasManagedDefaultService() Then
            ' This is not under the guard, so it raises AssistantChoice_CheckedChanged, which
            ' unchecks "no" and records the answer as well.
            _tokenReadyYesRadio.Checked = True
            _assistantState.TokenAcquired = MobileSetupAnswer.Yes
            SetNotice(_tokenQuestionNoticeLabel, "✓ Bu kompüterdə mövcud tunel servisi tapıldı. Tokeni yenidən yazmağa ehtiyac yoxdur.", True)
            _tokenQuestionContactButton.Visible = False
        Else
            RefreshAssistantGuidance()
        End If
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Recomputes the notices, descriptions and button states on all four assistant pages from
    ''' _assistantState. It returns early if the pages have not been built yet.
    ''' </summary>
    Private Sub RefreshAssistantGuidance()
        If _tokenQuestionNoticeLabel Is Nothing Then Return

        Select Case _assistantState.TokenAcquired
            Case MobileSetupAnswer.Yes
                SetNotice(_tokenQuestionNoticeLabel, "✓ Hazırdır. 'Davam et' düyməsini basın və tunel məlumatlarını daxil edin.", True)
                _tokenQuestionContactButton.Visible = False
                _tokenQuestionPage.DescriptionText = "✓ Cavab seçildi. İndi 'Davam et' düyməsini basın."
            Case MobileSetupAnswer.No
                SetNotice(_tokenQuestionNoticeLabel, "Token almaq üçün satış etdiyiniz şirkətlə və ya SelviRo komandası ilə əlaqə yaradın. İstəsəniz 'Keç' düyməsi ilə ayarlar ekranına davam edə bilərsiniz.", False, True)
                _tokenQuestionContactButton.Visible = True
                _tokenQuestionPage.DescriptionText = "Əlaqə düyməsindən istifadə edin və ya 'Keç' düyməsi ilə davam edin."
            Case Else
                _tokenQuestionContactButton.Visible = False
        End Select

        ' Unanswered and Skipped match no case, so the app page keeps its previous notice.
        Select Case _assistantState.ApplicationInstalled
            Case MobileSetupAnswer.Yes
                SetNotice(_appQuestionNoticeLabel, "✓ Əla! Tətbiq hazırdır. 'Davam et' sizi birbaşa bağlantı addımına aparacaq.", True)
                _appQuestionPage.DescriptionText = "✓ Tətbiq telefondadır. İndi bağlantını tamamlayaq."
            Case MobileSetupAnswer.No
                SetNotice(_appQuestionNoticeLabel, "Telefon növünü seçmək üçün 'Davam et' düyməsini basın.", False, True)
                _appQuestionPage.DescriptionText = "Telefon növünüzə uyğun yükləmə səhifəsini göstərəcəyik."
        End Select

        ' The store button appears for any real platform answer. Both uses the iPhone store
        ' because it shares that case.
        _openSelectedStoreButton.Visible = _assistantState.Platform <> MobileDevicePlatform.NotAnswered AndAlso _assistantState.Platform <> MobileDevicePlatform.Skipped
        Select Case _assistantState.Platform
            Case MobileDevicePlatform.Ios, MobileDevicePlatform.Both
                _openSelectedStoreButton.Text = "App Store-u aç"
                _openSelectedStoreButton.Enabled = True
                SetNotice(_platformNoticeLabel, "✓ iPhone üçün rəsmi App Store səhifəsi hazırdır. Tətbiqi yükləyib davam edin.", True)
                _platformPage.DescriptionText = "✓ Yükləmə yolu seçildi. Hazır olduqda davam edin."
            Case MobileDevicePlatform.Android
                _openSelectedStoreButton.Text = "Play Store · hazırlanır"
                _openSelectedStoreButton.Enabled = Not String.IsNullOrWhiteSpace("")
                SetNotice(_platformNoticeLabel, "Android versiyası hələ Play Store-da hazır deyil. 'Keç' düyməsi ilə bağlantı məlumatlarına baxa bilərsiniz.", False, True)
                _platformPage.DescriptionText = "Android versiyası hazır olduqda link bu ekranda avtomatik görünəcək."
        End Select

        ' The QR button appears only for a "no" answer and is enabled only when RefreshQr left
        ' a payload. Its notice falls back to the stored failure reason.
        Dim showAssistantQr As Boolean = _assistantState.ConnectionCompleted = MobileSetupAnswer.No
        _assistantConnectionQrButton.Visible = showAssistantQr
        _assistantConnectionQrButton.Enabled = showAssistantQr AndAlso Not String.IsNullOrWhiteSpace(_lastQrPayload)
        If _assistantState.ConnectionCompleted = MobileSetupAnswer.Yes Then
            SetNotice(_connectionQuestionNoticeLabel, "✓ Əla! Mobil tətbiq mağazaya qoşuldu. Son nəticəyə keçə bilərsiniz.", True)
            _connectionQuestionPage.DescriptionText = "✓ Bağlantı tamamlandı. 'Davam et' düyməsini basın."
        ElseIf showAssistantQr Then
            If String.IsNullOrWhiteSpace(_lastQrPayload) Then
                SetNotice(_connectionQuestionNoticeLabel, If(String.IsNullOrWhiteSpace(_connectionQrMessage), "Bağlantı QR-si hələ hazır deyil.", _connectionQrMessage), False)
            Else
                SetNotice(_connectionQuestionNoticeLabel, "✓ Bağlantı QR-si hazırdır. Düyməni basın, sonra telefondakı tətbiqlə QR-ni oxudun.", True)
            End If
            _connectionQuestionPage.DescriptionText = "Bağlantı QR-sini açın və tətbiqlə oxudun."
        End If
    End Sub

    ''' <summary>
    ''' Opens the store page for the chosen platform. When the chosen address is blank, a
    ''' warning notice is shown instead of launching anything.
    ''' </summary>
    Private Sub OpenSelectedStoreButton_Click(sender As Object, e As EventArgs)
        Dim url As String = If(_assistantState.Platform = MobileDevicePlatform.Android,
            "",
            "https://apps.apple.com/us/app/selviro-magaza/id6785372687")
        If String.IsNullOrWhiteSpace(url) Then
            SetNotice(_platformNoticeLabel, "Play Store versiyası hələ hazır deyil.", False, True)
            Return
        End If

        OpenExternalUrl(url, _platformNoticeLabel)
    End Sub

    ''' <summary>
    ''' Reports a launch failure inside the given label rather than a dialog, so the user stays
    ''' on the current page.
    ''' </summary>
    Private Shared Sub OpenExternalUrl(url As String, statusLabel As Label)
        Try
            Process.Start(New ProcessStartInfo(url) With {.UseShellExecute = True})
        Catch ex As Exception
            If statusLabel IsNot Nothing Then SetNotice(statusLabel, "Səhifə açıla bilmədi: " & ex.Message, False)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the success message for the ready page. The second part depends on whether the
    ''' connection question was answered "yes".
    ''' </summary>
    Private Function BuildCompletionMessage() As String
        Dim parts As New List(Of String)() From {"Servis və seçilmiş bağlantı üsulu işləyir."}
        If _assistantState.ConnectionCompleted = MobileSetupAnswer.Yes Then
            parts.Add("Mobil tətbiq mağazaya qoşuldu")
        Else
            parts.Add("Yükləmə və bağlantı QR-ləri aşağıda hazırdır")
        End If
        Return String.Join("  ·  ", parts)
    End Function

    ''' <summary>
    ''' Applies the busy state to every long-running control. The wait cursor is explicitly
    ''' turned off. Buttons that depend on the snapshot stay disabled without it. The navigation
    ''' flags are recomputed so Next, Back and Cancel follow _isBusy.
    ''' </summary>
    Private Sub SetBusy(busy As Boolean)
        _isBusy = busy
        UseWaitCursor = False
        _wizard.UseWaitCursor = False
        Cursor = Cursors.Default
        _installDependencyButton.Enabled = Not busy AndAlso _lastSnapshot IsNot Nothing AndAlso _lastSnapshot.Database.CanUseForHosting
        _installButton.Enabled = Not busy
        _updateApiButton.Enabled = Not busy AndAlso _lastSnapshot IsNot Nothing AndAlso _lastSnapshot.Database.CanUseForHosting
        _changeSettingsButton.Enabled = Not busy
        _openAddressButton.Enabled = Not busy AndAlso _lastSnapshot IsNot Nothing AndAlso (Not String.IsNullOrWhiteSpace(_lastSnapshot.PublicUrl) OrElse Not String.IsNullOrWhiteSpace(_lastSnapshot.LocalUrl))
        If _printAgentButton IsNot Nothing Then _printAgentButton.Enabled = Not busy
        If _repairHostingButton IsNot Nothing Then _repairHostingButton.Enabled = Not busy AndAlso _lastSnapshot IsNot Nothing AndAlso _lastSnapshot.IsConfigured
        If _diagnosticsButton IsNot Nothing Then _diagnosticsButton.Enabled = Not busy
        ' Hiding Back while busy complements the AllowBack flags set in UpdateNavigationState.
        _wizard.ShowBackButton = Not busy
        UpdateNavigationState()
    End Sub

    ''' <summary>
    ''' Recomputes every page's navigation flags from _isBusy, the last snapshot, the mode cards
    ''' and the assistant answers. It returns early if called before the pages exist.
    ''' </summary>
    Private Sub UpdateNavigationState()
        If _databasePage Is Nothing Then Return
        Dim databaseReady = _lastSnapshot IsNot Nothing AndAlso _lastSnapshot.Database IsNot Nothing AndAlso _lastSnapshot.Database.CanUseForHosting
        Dim packagesReady = _lastSnapshot IsNot Nothing AndAlso _lastSnapshot.ApiPackageAvailable
        Dim modeSelected = _tokenModeRadio IsNot Nothing AndAlso (_tokenModeRadio.Checked OrElse _localModeRadio.Checked)
        ' Each forward flag mirrors the check that Wizard_NextClick performs, so the button
        ' and the handler agree on when moving on is possible.
        _databasePage.AllowNext = Not _isBusy AndAlso databaseReady
        _requirementsPage.AllowNext = Not _isBusy AndAlso databaseReady AndAlso packagesReady
        _modePage.AllowNext = Not _isBusy AndAlso modeSelected
        _tokenQuestionPage.AllowNext = Not _isBusy AndAlso _assistantState.TokenAcquired <> MobileSetupAnswer.Unanswered
        _detailsPage.AllowNext = Not _isBusy AndAlso modeSelected
        _installPage.AllowBack = Not _isBusy
        _appQuestionPage.AllowNext = Not _isBusy AndAlso _assistantState.ApplicationInstalled <> MobileSetupAnswer.Unanswered
        _platformPage.AllowNext = Not _isBusy AndAlso _assistantState.Platform <> MobileDevicePlatform.NotAnswered
        _connectionQuestionPage.AllowNext = Not _isBusy AndAlso _assistantState.ConnectionCompleted <> MobileSetupAnswer.Unanswered
        _readyPage.AllowCancel = Not _isBusy
    End Sub

    ''' <summary>
    ''' Page root with scrolling, so fixed-height cards stay reachable in small windows.
    ''' </summary>
    Private Shared Function CreatePageContent() As Panel
        Return New Panel() With {.Dock = DockStyle.Fill, .AutoScroll = True, .Padding = New Padding(28), .BackColor = PageBackground}
    End Function

    ''' <summary>
    ''' A white card with a one-pixel border painted on every Paint event.
    ''' </summary>
    Private Shared Function CreateCard() As Panel
        Dim card As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.White, .Padding = New Padding(1)}
        AddHandler card.Paint, Sub(sender As Object, e As PaintEventArgs)
                                   Dim targetCard = DirectCast(sender, Panel)
                                   Using border As New Pen(CardBorder)
                                       e.Graphics.DrawRectangle(border, 0, 0, targetCard.ClientSize.Width - 1, targetCard.ClientSize.Height - 1)
                                   End Using
                               End Sub
        Return card
    End Function

    Private Shared Function CreateRequirementTitle(title As String, subtitle As String) As Control
        Dim titlePanel As New Panel() With {.Dock = DockStyle.Fill}
        titlePanel.Controls.Add(New Label() With {.Dock = DockStyle.Top, .Height = 30, .Text = title, .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold), .ForeColor = Color.FromArgb(30, 41, 59)})
        titlePanel.Controls.Add(New Label() With {.Dock = DockStyle.Bottom, .Height = 34, .Text = subtitle, .Font = New Font("Segoe UI", 9.5F), .ForeColor = Color.FromArgb(100, 116, 139)})
        Return titlePanel
    End Function

    Private Shared Function CreateStatusPill(text As String) As Label
        Return New Label() With {.Dock = DockStyle.Fill, .Text = text, .TextAlign = ContentAlignment.MiddleCenter, .Margin = New Padding(20, 9, 0, 9), .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)}
    End Function

    ''' <summary>
    ''' Turns a label into a green success pill or a red failure pill. There is no warning state
    ''' here, unlike SetNotice.
    ''' </summary>
    Private Shared Sub SetStatusPill(label As Label, text As String, success As Boolean)
        label.Text = text
        label.BackColor = If(success, Color.FromArgb(240, 253, 244), Color.FromArgb(254, 242, 242))
        label.ForeColor = If(success, SuccessColor, ErrorColor)
    End Sub

    ''' <summary>
    ''' Creates a mode card. Its base text is kept in Tag for UpdateModeChoiceVisual. The visual
    ''' is applied at once so the card shows the unselected header from the start.
    ''' </summary>
    Private Shared Function CreateModeChoice(title As String, badge As String, description As String) As RadioButton
        Dim baseText As String = title & Environment.NewLine & badge & Environment.NewLine & Environment.NewLine & description
        Dim choice As New RadioButton() With {
            .Dock = DockStyle.Fill,
            .Appearance = System.Windows.Forms.Appearance.Button,
            .FlatStyle = FlatStyle.Flat,
            .Text = baseText,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(22),
            .Font = New Font("Segoe UI", 10.5F),
            .ForeColor = Color.FromArgb(30, 41, 59)
        }
        choice.Tag = baseText
        choice.FlatAppearance.BorderColor = CardBorder
        choice.FlatAppearance.CheckedBackColor = Color.FromArgb(239, 246, 255)
        choice.FlatAppearance.MouseOverBackColor = Color.FromArgb(239, 246, 255)
        UpdateModeChoiceVisual(choice)
        Return choice
    End Function

    Private Shared Function WrapModeChoice(choice As RadioButton) As Panel
        Dim wrapper As New Panel() With {.Dock = DockStyle.Fill, .Height = 290, .Padding = New Padding(8)}
        wrapper.Controls.Add(choice)
        Return wrapper
    End Function

    Private Shared Function CreateFieldLabel(text As String) As Label
        Return New Label() With {.Dock = DockStyle.Fill, .Text = text, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold), .ForeColor = Color.FromArgb(51, 65, 85), .Margin = New Padding(0, 6, 12, 6)}
    End Function

    Private Shared Function CreateTextBox() As TextBox
        Return New TextBox() With {.Dock = DockStyle.Top, .Height = 34, .Font = New Font("Segoe UI", 11.0F), .Margin = New Padding(0, 6, 0, 6)}
    End Function

    Private Shared Function CreateNotice(text As String, backColor As Color, foreColor As Color) As Label
        Return New Label() With {.Dock = DockStyle.Fill, .Text = text, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(14, 8, 14, 8), .BackColor = backColor, .ForeColor = foreColor, .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold), .AutoEllipsis = False}
    End Function

    ''' <summary>
    ''' Colours a notice as success, warning or error. Success takes priority, so passing both
    ''' success and isWarning gives green.
    ''' </summary>
    Private Shared Sub SetNotice(label As Label, text As String, success As Boolean, Optional isWarning As Boolean = False)
        label.Text = text
        If success Then
            label.BackColor = Color.FromArgb(240, 253, 244)
            label.ForeColor = SuccessColor
        ElseIf isWarning Then
            label.BackColor = Color.FromArgb(255, 247, 237)
            label.ForeColor = WarningColor
        Else
            label.BackColor = Color.FromArgb(254, 242, 242)
            label.ForeColor = ErrorColor
        End If
    End Sub

    ''' <summary>
    ''' Creates a 38 px flat button with a right margin, either a filled primary style or a
    ''' white secondary one, independent of the application skin.
    ''' </summary>
    Private Shared Function CreateButton(text As String, width As Integer, Optional secondary As Boolean = False) As SimpleButton
        Dim button As New SimpleButton() With {.Text = text, .Width = width, .Height = 38, .Margin = New Padding(0, 0, 10, 0)}
        button.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        If secondary Then
            button.Appearance.BackColor = Color.White
            button.Appearance.ForeColor = Color.FromArgb(51, 65, 85)
            button.LookAndFeel.UseDefaultLookAndFeel = False
            button.LookAndFeel.Style = LookAndFeelStyle.Flat
        Else
            button.Appearance.BackColor = Color.FromArgb(37, 99, 235)
            button.Appearance.ForeColor = Color.White
            button.LookAndFeel.UseDefaultLookAndFeel = False
            button.LookAndFeel.Style = LookAndFeelStyle.Flat
        End If
        Return button
    End Function

    ''' <summary>
    ''' A wrapping left-to-right row of buttons, with top padding so it sits apart from the
    ''' content above.
    ''' </summary>
    Private Shared Function CreateButtonRow(ParamArray buttons() As Control) As FlowLayoutPanel
        Dim row As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.LeftToRight, .WrapContents = True, .Padding = New Padding(0, 12, 0, 0)}
        row.Controls.AddRange(buttons)
        Return row
    End Function

    ''' <summary>
    ''' A blank address is shown as "not ready" text rather than left empty.
    ''' </summary>
    Private Shared Function DisplayAddress(value As String) As String
        Return If(String.IsNullOrWhiteSpace(value), "Hazır deyil", value)
    End Function

    ''' <summary>
    ''' Turns any exception into the text shown to the user. It is used by every catch block
    ''' that reports to a notice or a message box.
    ''' </summary>
    Private Shared Function ToUserMessage(ex As Exception) As String
        Dim operationException = TryCast(ex, HostingOperationException)
        Return If(operationException IsNot Nothing, operationException.Message, ex.Message)
    End Function

    ''' <summary>
    ''' Per-card data for assistant choices: the group used for exclusivity, the value recorded
    ''' as the answer, and the text without the selected header.
    ''' </summary>
    Private NotInheritable Class AssistantChoiceTag
        Public Property GroupKey As String
        Public Property ValueKey As String
        Public Property BaseText As String
    End Class

    ''' <summary>
    ''' Central forward navigation. Most pages mark the event handled and pick the target page
    ''' themselves, so skips follow the mode and the assistant answers. Only the details page
    ''' leaves the event unhandled on success, letting the wizard advance to the install page.
    ''' </summary>
    Private Async Sub Wizard_NextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs)
        ' The database is re-checked on every Next, so a fixed connection is picked up without
        ' reopening the form.
        If e.Page Is _databasePage Then
            e.Handled = True
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshDatabase(_lastSnapshot)
            If _lastSnapshot.Database.CanUseForHosting Then _wizard.SelectedPage = _requirementsPage
            Return
        End If

        If e.Page Is _requirementsPage Then
            e.Handled = True
            ' Readiness is sampled before EnsureRequirementsAsync. If the runtime was already
            ' present, Next moves on. If it had to be installed during this click, the page is
            ' only repainted and the user presses Next again on the refreshed status.
            Dim requirementsSnapshot = _coordinator.GetSnapshot()
            Dim requirementsReady = requirementsSnapshot.Dependency.IsInstalled AndAlso requirementsSnapshot.ApiPackageAvailable
            If Await EnsureRequirementsAsync() Then
                If requirementsReady Then
                    _wizard.SelectedPage = _modePage
                Else
                    _lastSnapshot = _coordinator.GetSnapshot()
                    RefreshRequirements(_lastSnapshot)
                End If
            End If
            Return
        End If

        ' The tunnel branch prepares the token question before showing it, so an existing
        ' service is already reflected.
        If e.Page Is _modePage Then
            If Not _tokenModeRadio.Checked AndAlso Not _localModeRadio.Checked Then
                e.Handled = True
                Return
            End If

            UpdateDetailsForMode()
            If _localModeRadio.Checked Then
                e.Handled = True
                _wizard.SelectedPage = _detailsPage
            Else
                e.Handled = True
                PrepareTokenQuestion()
                _wizard.SelectedPage = _tokenQuestionPage
            End If
            Return
        End If

        If e.Page Is _tokenQuestionPage Then
            e.Handled = True
            If _assistantState.TokenAcquired = MobileSetupAnswer.Unanswered Then Return
            _wizard.SelectedPage = _detailsPage
            Return
        End If

        ' A validation failure cancels the move and shows a warning. On success the event is
        ' not handled, so the wizard advances with the fresh draft and summary.
        If e.Page Is _detailsPage Then
            Try
                _draftSettings = BuildDraftSettings()
                PrepareInstallSummary()
            Catch ex As Exception
                e.Handled = True
                DevExpress.XtraEditors.XtraMessageBox.Show(ToUserMessage(ex), "GalteLin", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End Try
            Return
        End If

        ' Next on the install page is always swallowed; the install button is the way forward.
        If e.Page Is _installPage Then
            e.Handled = True
            Return
        End If

        ' "Yes" jumps straight to the connection question. "No" or Skipped goes to the
        ' platform page. Unanswered stays put.
        If e.Page Is _appQuestionPage Then
            e.Handled = True
            If _assistantState.ApplicationInstalled = MobileSetupAnswer.Yes Then
                _wizard.SelectedPage = _connectionQuestionPage
            ElseIf _assistantState.ApplicationInstalled <> MobileSetupAnswer.Unanswered Then
                _wizard.SelectedPage = _platformPage
            End If
            Return
        End If

        If e.Page Is _platformPage Then
            e.Handled = True
            If _assistantState.Platform <> MobileDevicePlatform.NotAnswered Then _wizard.SelectedPage = _connectionQuestionPage
            Return
        End If

        If e.Page Is _connectionQuestionPage Then
            e.Handled = True
            If _assistantState.ConnectionCompleted <> MobileSetupAnswer.Unanswered Then _wizard.SelectedPage = _readyPage
            Return
        End If

    End Sub

    ''' <summary>
    ''' Repair started from the footer button; the Boolean result is not needed here.
    ''' </summary>
    Private Async Sub RepairHostingButton_Click(sender As Object, e As EventArgs)
        Await RunHostingRepairAsync()
    End Sub

    ''' <summary>
    ''' Runs the support workflow's repair while busy, on the ready page so its progress is
    ''' visible. It returns True only when the workflow reports success. The status is re-read
    ''' after success, failure or an exception.
    ''' </summary>
    Private Async Function RunHostingRepairAsync() As Task(Of Boolean)
        If _isBusy Then Return False
        SetBusy(True)
        Try
            _wizard.SelectedPage = _readyPage
            SetNotice(_readyMessageLabel, "Hosting tam təmizlənir. Token qorunacaq, köhnə qovluq silinəcək və bütün servis faylları sıfırdan qurulacaq...", False, True)
            ' Progress reports are posted back to the UI thread through the captured context,
            ' so the lambda can write to the label directly.
            Dim progress As New Progress(Of String)(Sub(message)
                                                        _readyMessageLabel.Text = message
                                                        _readyMessageLabel.ForeColor = WarningColor
                                                    End Sub)
            Dim workflow As New HostingSupportWorkflow(_coordinator)
            Dim repaired = Await workflow.RepairAsync(Me, progress)
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
            ' A False result from the workflow keeps whatever status RefreshReady painted and
            ' skips the success notice.
            If Not repaired Then Return False
            SetNotice(_readyMessageLabel, "✓ Hosting sıfırdan quruldu, API və tunel işləyir.", True)
            Return True
        Catch ex As Exception
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
            Dim repairMessage = ToUserMessage(ex)
            SetNotice(_readyMessageLabel, repairMessage, False)
            DevExpress.XtraEditors.XtraMessageBox.Show(repairMessage, "GalteLin", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        Finally
            SetBusy(False)
        End Try
    End Function

    ''' <summary>
    ''' Returns True only when the database is usable, the API package exists, and the runtime
    ''' is present or was installed successfully after the user agreed. An unusable database
    ''' sends the user back to the first page.
    ''' </summary>
    Private Async Function EnsureRequirementsAsync() As Task(Of Boolean)
        Dim current = _coordinator.GetSnapshot()
        If Not current.Database.CanUseForHosting Then
            RefreshDatabase(current)
            _wizard.SelectedPage = _databasePage
            Return False
        End If

        RefreshRequirements(current)
        If Not current.ApiPackageAvailable Then Return False
        If current.Dependency.IsInstalled Then Return True

        ' Cancelling this prompt leaves everything unchanged and returns False.
        Dim choice = XtraMessageBox.Show(".NET 8 Hosting Bundle Microsoft-dan endiriləcək. Administrator icazəsi pəncərəsində 'Bəli' seçin.", "Lazım olan komponent", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
        If choice <> DialogResult.OK Then Return False
        Return Await InstallDependencyAsync()
    End Function

    ''' <summary>
    ''' Manual install button. It checks the database first, because installing the runtime is
    ''' pointless without a usable one.
    ''' </summary>
    Private Async Sub InstallDependencyButton_Click(sender As Object, e As EventArgs)
        Dim database = _coordinator.GetSnapshot()
        If Not database.Database.CanUseForHosting Then
            RefreshDatabase(database)
            _wizard.SelectedPage = _databasePage
            Return
        End If
        Await InstallDependencyAsync()
    End Sub

    ''' <summary>
    ''' Installs the prerequisite while busy and streams progress into the requirements page,
    ''' then repaints from a fresh snapshot. It returns the coordinator's result. Exceptions
    ''' become an error notice with an empty bar and a False result.
    ''' </summary>
    Private Async Function InstallDependencyAsync() As Task(Of Boolean)
        SetBusy(True)
        Try
            Dim progress As New Progress(Of HostingOperationProgress)(AddressOf UpdateRequirementOperationProgress)
            Dim installed = Await _coordinator.InstallPrerequisiteAsync(progress)
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshRequirements(_lastSnapshot)
            ' An install that ran but did not register the runtime is reported separately from
            ' a failure.
            If Not installed Then XtraMessageBox.Show("Quraşdırma tamamlandı, amma .NET 8 hələ aktiv görünmür. Kompüteri yenidən başladın və bu addımı təkrar açın.", "GalteLin", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return installed
        Catch ex As Exception
            If _requirementsProgressBar IsNot Nothing Then
                _requirementsProgressBar.Style = ProgressBarStyle.Blocks
                _requirementsProgressBar.MarqueeAnimationSpeed = 0
                _requirementsProgressBar.Value = 0
            End If
            SetNotice(_requirementsMessageLabel, ToUserMessage(ex), False)
            Return False
        Finally
            SetBusy(False)
        End Try
    End Function

    ''' <summary>
    ''' Performs configuration and start. It builds the draft if it was cleared, runs the
    ''' coordinator while busy, and on success wipes the token, repaints the ready state, resets
    ''' the mobile answers and starts the helper. Any failure stays on this page with an error
    ''' notice.
    ''' </summary>
    Private Async Sub InstallButton_Click(sender As Object, e As EventArgs)
        If _draftSettings Is Nothing Then
            Try
                _draftSettings = BuildDraftSettings()
            Catch ex As Exception
                XtraMessageBox.Show(ToUserMessage(ex), "GalteLin", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End Try
        End If

        SetBusy(True)
        Try
            SetNotice(_installProgressLabel, "Quraşdırma başlayır...", False, True)
            _installProgressBar.Visible = True
            _installProgressBar.Style = ProgressBarStyle.Marquee
            _installProgressBar.MarqueeAnimationSpeed = 28
            Dim progress As New Progress(Of String)(Sub(message)
                                                        ' A report posted just before a quick failure can arrive after the
                                                        ' failure's notice; once the install is over it is dropped.
                                                        If Not _isBusy Then Return
                                                        _installProgressLabel.Text = message
                                                        _installProgressLabel.ForeColor = WarningColor
                                                    End Sub)
            Await _coordinator.ConfigureAndStartAsync(_draftSettings, progress)
            ' The token was needed only for this run, so it is cleared as soon as
            ' configuration succeeds.
            _tokenTextBox.Text = ""
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
            ' Resetting the state and the card checks together means the helper starts with no
            ' answers recorded and no cards selected.
            _assistantState.ResetMobileQuestions()
            ResetAssistantChoiceChecks("application", "platform", "connection")
            _wizard.SelectedPage = _appQuestionPage
        Catch ex As Exception
            _installProgressBar.Style = ProgressBarStyle.Blocks
            _installProgressBar.MarqueeAnimationSpeed = 0
            _installProgressBar.Value = 0
            SetNotice(_installProgressLabel, ToUserMessage(ex), False)
        Finally
            SetBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Updates the API files without cancellation while busy, streaming progress into the ready
    ''' page's notice. The status is repainted on success; errors replace the notice.
    ''' </summary>
    Private Async Sub UpdateApiButton_Click(sender As Object, e As EventArgs)
        SetBusy(True)
        Try
            SetNotice(_readyMessageLabel, "API yenilənir...", False, True)
            Dim progress As New Progress(Of String)(Sub(message)
                                                        _readyMessageLabel.Text = message
                                                        _readyMessageLabel.ForeColor = WarningColor
                                                    End Sub)
            Await _coordinator.UpdateApiAsync(progress, System.Threading.CancellationToken.None)
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
        Catch ex As Exception
            SetNotice(_readyMessageLabel, ToUserMessage(ex), False)
        Finally
            SetBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the diagnostics window and gives it RunHostingRepairAsync, so a repair can be
    ''' started from inside it. Afterwards the ready page is refreshed, since diagnostics or a
    ''' repair may have changed the state.
    ''' </summary>
    Private Async Sub DiagnosticsButton_Click(sender As Object, e As EventArgs)
        If _isBusy Then Return
        Try
            Dim workflow As New HostingSupportWorkflow(_coordinator)
            Await workflow.ShowDiagnosticsAsync(Me, AddressOf RunHostingRepairAsync)
            _lastSnapshot = _coordinator.GetSnapshot()
            RefreshReady(_lastSnapshot)
        Catch ex As Exception
            XtraMessageBox.Show(Me, "Hosting diaqnostikası açılmadı: " & ex.Message, "Hosting diaqnostikası", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
