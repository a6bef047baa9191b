Imports DevExpress.XtraEditors

''' <summary>
''' Hosts the five-page wizard. Inputs are created once in the constructor, and every edit goes
''' through RefreshGuidance, which rewrites the example labels. Next is gated by
''' ValidateCurrentPage. The last page builds a model from the controls and shows a summary. Save
''' stores the model as a draft through the service on a background thread, and after that only
''' Publish and Close stay available. Publish first fetches a clash review, asks the user to confirm
''' it, and only then publishes. An existing campaign is loaded in OnShown, not in the constructor.
''' </summary>
Public NotInheritable Class frmSatisKampaniyaWizard

    ''' <summary>
    ''' Every data call goes through this one instance. Save, Publish, GetPublishReview, GetById and
    ''' GetTargetOptions run inside Task.Run, away from the UI thread; Validate is called directly
    ''' on the UI thread.
    ''' </summary>
    Private ReadOnly _service As SatisKampaniyaService
    ''' <summary>
    ''' Nullable user id, passed unchanged to Save and Publish.
    ''' </summary>
    Private ReadOnly _currentUserId As Integer?
    ''' <summary>
    ''' A value above zero means edit mode: OnShown loads this campaign, the window titles switch to
    ''' the edit text, and every target type is offered in the combo. Zero or less means a new
    ''' campaign.
    ''' </summary>
    Private ReadOnly _campaignId As Integer
    ''' <summary>
    ''' The five pages in fixed order. The list index is _pageIndex, the index into the titles array
    ''' in ShowPage and the Case number in ValidateCurrentPage, and ShowPage also compares against
    ''' the literal 4 for the last page, so adding a page means changing all of these.
    ''' </summary>
    Private ReadOnly _pages As New List(Of Control)()
    ''' <summary>
    ''' Per target type, the keys last checked in the selector. Entries are written when the user
    ''' switches type and when a campaign is loaded; LoadTargetsAsync reads them to pre-check
    ''' options, so switching back to a type restores its earlier picks.
    ''' </summary>
    Private ReadOnly _targetSelectionCache As New Dictionary(Of SatisKampaniyaHedefNovu, List(Of String))()
    ''' <summary>
    ''' Set in InitializeNewModel, so it is not Nothing afterwards. BuildModelFromControls writes
    ''' into this same instance. It is replaced by the objects GetById, Save and Publish return, and
    ''' its Id must be positive before PublishClick does anything.
    ''' </summary>
    Private _model As SatisKampaniyaModel
    Private _pageIndex As Integer
    ''' <summary>
    ''' Target type whose keys the selector is showing now; TargetTypeChanged uses it as the cache
    ''' key before it switches to the new type.
    ''' </summary>
    Private _lastTargetType As SatisKampaniyaHedefNovu
    ''' <summary>
    ''' Target type whose options were last put into the selector by LoadTargetsAsync; Nothing
    ''' until the first load completes.
    ''' </summary>
    Private _loadedTargetType As SatisKampaniyaHedefNovu?
    ''' <summary>
    ''' Raised by one on each LoadTargetsAsync call; only the call holding the latest number may
    ''' fill the selector or clear its loading state.
    ''' </summary>
    Private _targetLoadVersion As Integer
    ''' <summary>
    ''' True while controls are filled by code. TargetTypeChanged then neither caches nor loads
    ''' targets; the other handlers still run normally.
    ''' </summary>
    Private _initializing As Boolean
    ''' <summary>
    ''' True between SetBusy(True) and SetBusy(False). Back, Next, Save and Publish return at once
    ''' while it is set.
    ''' </summary>
    Private _busy As Boolean
    ''' <summary>
    ''' Set after a successful Save and never cleared. ShowPage then hides navigation, and Cancel
    ''' returns OK instead of Cancel.
    ''' </summary>
    Private _saved As Boolean

    ''' <summary>
    ''' Filled by CreateWeekdayPanel. The keys are flag values that CurrentWeekdays ORs together and
    ''' ApplyModelToControlsAsync tests bit by bit.
    ''' </summary>
    Private ReadOnly _dayChecks As New Dictionary(Of KampaniyaHefteninGunleri, CheckBox)()

    ''' <summary>
    ''' Chooses the prefix and colour in SetGuidance: Hazirdir and ManeDeyil both show green, and
    ''' Xeta shows the red not-publishable prefix.
    ''' </summary>
    Private Enum GuidanceState
        Hazirdir
        ManeDeyil
        Xeta
    End Enum

    ''' <summary>
    ''' Builds the whole window synchronously and reads no data; loading an existing campaign waits
    ''' for OnShown.
    ''' </summary>
    Public Sub New(campaignId As Integer, currentUserId As Integer?)
        _campaignId = campaignId
        _currentUserId = currentUserId
        _service = New SatisKampaniyaService()

        Me.Text = If(campaignId > 0, "Satış kampaniyasını dəyişdir", "Yeni satış kampaniyası")
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ShowInTaskbar = False
        Me.MinimizeBox = False
        Me.MinimumSize = New Size(1080, 720)
        Me.Size = New Size(1180, 800)
        Me.BackColor = SatisKampaniyaUiStyle.PageBackground
        Me.Font = New Font("Segoe UI", 10.0F)

        ' Three rows: a fixed 90-pixel header, the page area taking all remaining height, and a
        ' fixed 70-pixel footer for the buttons.
        Dim root As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 3, .BackColor = SatisKampaniyaUiStyle.PageBackground}
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 90.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 70.0F))

        Dim header As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.White, .Padding = New Padding(26, 14, 26, 10)}
        _stepLabel = New Label() With {.Dock = DockStyle.Top, .Height = 24, .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold), .ForeColor = SatisKampaniyaUiStyle.PrimaryColor}
        _stepTitleLabel = New Label() With {.Dock = DockStyle.Fill, .Font = New Font("Segoe UI", 16.0F, FontStyle.Bold), .ForeColor = SatisKampaniyaUiStyle.TextColor, .TextAlign = ContentAlignment.MiddleLeft}
        ' WinForms docks controls in reverse order of adding. Adding the Fill title first and the
        ' Top step label second lets the step label take its strip before the title fills the
        ' rest. The footer below relies on the same order.
        header.Controls.Add(_stepTitleLabel)
        header.Controls.Add(_stepLabel)

        _contentHost = New Panel() With {.Dock = DockStyle.Fill, .BackColor = SatisKampaniyaUiStyle.PageBackground, .Padding = New Padding(26, 20, 26, 16)}

        Dim footer As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.White, .Padding = New Padding(18, 15, 26, 12)}
        _busyLabel = New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft, .ForeColor = SatisKampaniyaUiStyle.MutedTextColor, .Font = New Font("Segoe UI", 9.5F), .Text = String.Empty}
        ' With RightToLeft flow the first control added ends up rightmost. The result, from the
        ' right edge, is Cancel, Publish, Save, Next, Back. Publish and Save start hidden;
        ' ShowPage shows Save on the last page and SaveClick shows Publish.
        Dim buttons As New FlowLayoutPanel() With {.Dock = DockStyle.Right, .Width = 650, .FlowDirection = FlowDirection.RightToLeft, .WrapContents = False, .Padding = New Padding(0)}
        _cancelButton = SatisKampaniyaUiStyle.CreateButton("Ləğv et", 112, Nothing)
        _publishButton = SatisKampaniyaUiStyle.CreateButton("Yayımla", 118, SatisKampaniyaUiStyle.SuccessColor)
        _saveButton = SatisKampaniyaUiStyle.CreateButton("Yadda saxla", 132, SatisKampaniyaUiStyle.SuccessColor)
        _nextButton = SatisKampaniyaUiStyle.CreateButton("İrəli", 108, SatisKampaniyaUiStyle.PrimaryColor)
        _backButton = SatisKampaniyaUiStyle.CreateButton("Geri", 108, Nothing)
        _publishButton.Visible = False
        _saveButton.Visible = False
        AddHandler _cancelButton.Click, AddressOf CancelClick
        AddHandler _publishButton.Click, AddressOf PublishClick
        AddHandler _saveButton.Click, AddressOf SaveClick
        AddHandler _nextButton.Click, AddressOf NextClick
        AddHandler _backButton.Click, AddressOf BackClick
        buttons.Controls.Add(_cancelButton)
        buttons.Controls.Add(_publishButton)
        buttons.Controls.Add(_saveButton)
        buttons.Controls.Add(_nextButton)
        buttons.Controls.Add(_backButton)
        footer.Controls.Add(_busyLabel)
        footer.Controls.Add(buttons)

        root.Controls.Add(header, 0, 0)
        root.Controls.Add(_contentHost, 0, 1)
        root.Controls.Add(footer, 0, 2)
        Me.Controls.Add(root)

        ' The inputs are created here, before the pages, because the page builders place these
        ' same instances; ReadOnly fields can only be assigned in the constructor.
        _nameText = CreateTextBox(150)
        _descriptionText = CreateTextBox(500, True)
        _targetTypeCombo = CreateComboBox()
        _targetSelector = New SatisKampaniyaHedefSecimiControl() With {.Dock = DockStyle.Fill}
        _allProductsInfo = CreateAllProductsInfo()
        _discountTypeCombo = CreateComboBox()
        ' Allows up to 1,000,000,000 with no thousands separator; DiscountTypeChanged narrows the
        ' maximum to 100 when percent is chosen.
        _discountValue = CreateDecimalInput(2, 1000000000D, False)
        _discountValueLabel = CreateFieldLabel("Neçə faiz azalsın? *")
        _discountValueUnitLabel = CreateUnitLabel("%")
        _discountExampleLabel = CreateExampleLabel()
        _minimumQuantityCheck = New CheckBox() With {.Text = "Yalnız bu miqdara çatanda endirim başlasın", .AutoSize = True}
        _minimumQuantity = CreateDecimalInput(3, 1000000000D)
        _minimumQuantityExampleLabel = CreateExampleLabel()
        _minimumBasketCheck = New CheckBox() With {.Text = "Yalnız səbət bu məbləğə çatanda endirim başlasın", .AutoSize = True}
        _minimumBasket = CreateDecimalInput(2, 1000000000D)
        _minimumBasketExampleLabel = CreateExampleLabel()
        _productLimitModeCombo = CreateComboBox()
        _productQuantityLimit = CreateDecimalInput(3, 1000000000D)
        _productLimitExampleLabel = CreateExampleLabel()
        _targetExampleLabel = CreateExampleLabel()
        _startDateTime = CreateDateTimeInput()
        _endDateTime = CreateDateTimeInput()
        ' Checked by default, so ApplyAllHoursMode leaves both daily pickers disabled on a new
        ' campaign.
        _allHoursCheck = New CheckBox() With {.Text = "Seçilən günlərdə bütün gün işləsin", .AutoSize = True, .Checked = True, .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)}
        _dailyStart = CreateTimeInput()
        _dailyEnd = CreateTimeInput()
        _scheduleExampleLabel = CreateExampleLabel()
        _summaryText = New RichTextBox() With {.Dock = DockStyle.Fill, .ReadOnly = True, .BorderStyle = BorderStyle.None, .BackColor = Color.White, .ForeColor = SatisKampaniyaUiStyle.TextColor, .Font = New Font("Segoe UI", 12.0F), .DetectUrls = False}

        ' The order matters. The combos must hold items before InitializeNewModel sets
        ' SelectedIndex. The pages must exist before their controls are wired. Handlers are wired
        ' before the defaults are set, so the initial selections run the same handlers as user
        ' edits, for example DiscountTypeChanged setting the value range. ShowPage(0) comes last.
        PopulateChoiceControls()
        BuildPages()
        WireControlEvents()
        InitializeNewModel()
        ShowPage(0)
    End Sub

    ''' <summary>
    ''' Each target and discount choice stores its enum as a byte value. CurrentTargetType and
    ''' CurrentDiscountType cast it back, and SelectComboValue matches on it. The limit combo holds
    ''' plain strings, and index 1 means "limit on" everywhere it is read.
    ''' </summary>
    Private Sub PopulateChoiceControls()
        For Each targetType As SatisKampaniyaHedefNovu In [Enum].GetValues(GetType(SatisKampaniyaHedefNovu))
            If Not IsTargetTypeAvailable(targetType) Then Continue For
            _targetTypeCombo.Items.Add(New SatisKampaniyaSecimElementi(CByte(targetType), SatisKampaniyaMetnleri.HedefSecimMetni(targetType)))
        Next

        For Each discountType As SatisKampaniyaEndirimNovu In [Enum].GetValues(GetType(SatisKampaniyaEndirimNovu))
            _discountTypeCombo.Items.Add(New SatisKampaniyaSecimElementi(CByte(discountType), SatisKampaniyaMetnleri.EndirimSecimMetni(discountType)))
        Next

        _productLimitModeCombo.Items.Add("Satış həddi olmasın")
        _productLimitModeCombo.Items.Add("Hər məhsul üçün toplam satış həddi qoy")
    End Sub

    ''' <summary>
    ''' When editing, every type is listed so SelectComboValue can find whatever type was stored.
    ''' New campaigns leave out TedarukcuQruplari and Markalar.
    ''' </summary>
    Private Function IsTargetTypeAvailable(targetType As SatisKampaniyaHedefNovu) As Boolean
        If _campaignId > 0 Then Return True
        Return targetType <> SatisKampaniyaHedefNovu.TedarukcuQruplari AndAlso
               targetType <> SatisKampaniyaHedefNovu.Markalar
    End Function

    ''' <summary>
    ''' All pages are added to the same host, filled and hidden; ShowPage makes exactly one visible.
    ''' </summary>
    Private Sub BuildPages()
        _pages.Add(BuildBasicPage())
        _pages.Add(BuildTargetPage())
        _pages.Add(BuildDiscountPage())
        _pages.Add(BuildSchedulePage())
        _pages.Add(BuildSummaryPage())

        For Each page In _pages
            page.Dock = DockStyle.Fill
            page.Visible = False
            _contentHost.Controls.Add(page)
        Next
    End Sub

    ''' <summary>
    ''' The name box is limited to 150 characters and the description to 500 (see the constructor);
    ''' only the name is checked, in ValidateCurrentPage case 0.
    ''' </summary>
    Private Function BuildBasicPage() As Control
        Dim table As New TableLayoutPanel() With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = 2, .RowCount = 2, .Padding = New Padding(22), .BackColor = Color.White}
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 190.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 180.0F))
        AddLabeledControl(table, 0, "Kassada görünəcək ad *", _nameText)
        AddLabeledControl(table, 1, "İşçilər üçün qısa qeyd", _descriptionText)
        Return WrapPage("Kampaniyanı necə tanıyacaqsınız?", "Aydın ad yazın; məsələn: ""Həftəsonu 5% endirim"". Bu ad kassada kampaniya tətbiq olunanda görünəcək.", table)
    End Function

    ''' <summary>
    ''' The type combo and its example label sit on top. Below them, the selector and the
    ''' all-products notice are stacked in one host, and ApplyTargetMode decides which one shows.
    ''' </summary>
    Private Function BuildTargetPage() As Control
        Dim root As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 2, .Padding = New Padding(22), .BackColor = Color.White}
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 82.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        Dim topTable As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 2}
        topTable.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 210.0F))
        topTable.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        topTable.Controls.Add(CreateFieldLabel("Harada işləsin? *"), 0, 0)
        topTable.Controls.Add(CreateControlWithExample(_targetTypeCombo, _targetExampleLabel), 1, 0)
        Dim selectorHost As New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(0, 10, 0, 0)}
        selectorHost.Controls.Add(_targetSelector)
        selectorHost.Controls.Add(_allProductsInfo)
        root.Controls.Add(topTable, 0, 0)
        root.Controls.Add(selectorHost, 0, 1)
        Return WrapPage("Hansı məhsullarda işləsin?", "Bütün məhsulları seçsəniz kampaniya mağazadakı hər uyğun satış məhsuluna təsir edəcək. Digər seçimlərdə ən az bir sətir seçin.", root, True)
    End Function

    ''' <summary>
    ''' Five rows: discount type, value with unit and example, minimum quantity, minimum basket, and
    ''' the per-product sales limit.
    ''' </summary>
    Private Function BuildDiscountPage() As Control
        Dim table As New TableLayoutPanel() With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = 2, .RowCount = 5, .Padding = New Padding(22), .BackColor = Color.White}
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 260.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 112.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 104.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 104.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 142.0F))
        AddLabeledControl(table, 0, "Müştəriyə nə verilsin? *", _discountTypeCombo)
        table.Controls.Add(_discountValueLabel, 0, 1)
        Dim discountInput = CreateAmountInput(_discountValue, _discountValueUnitLabel, _discountExampleLabel)
        discountInput.Margin = New Padding(0, 6, 0, 6)
        table.Controls.Add(discountInput, 1, 1)
        AddLabeledControl(table, 2, "Eyni məhsuldan minimum say", CreateOptionalInput(_minimumQuantityCheck, _minimumQuantity, _minimumQuantityExampleLabel))
        AddLabeledControl(table, 3, "Səbətin minimum məbləği", CreateOptionalInput(_minimumBasketCheck, _minimumBasket, _minimumBasketExampleLabel))
        AddLabeledControl(table, 4, "Kampaniyalı satış nə vaxt dayansın?", CreateProductLimitInput())
        Return WrapPage("Kassada qiymət necə dəyişsin?", "Hər seçimin altındakı nümunəni oxuyun. Eyni məhsul eyni vaxtda yalnız bir yayımlanmış kampaniyada ola bilər; səbət məbləği endirimdən əvvəl hesablanır.", table)
    End Function

    ''' <summary>
    ''' Mode combo and quantity sit side by side, with the example label spanning both columns
    ''' below. The quantity is enabled only when index 1 is chosen (ApplyProductLimitMode).
    ''' </summary>
    Private Function CreateProductLimitInput() As Control
        Dim layout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 2, .RowCount = 2, .Margin = New Padding(0)}
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 410.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        _productLimitModeCombo.Dock = DockStyle.Fill
        _productLimitModeCombo.Margin = New Padding(0)
        _productQuantityLimit.Dock = DockStyle.Fill
        _productQuantityLimit.Margin = New Padding(10, 0, 0, 0)
        layout.Controls.Add(_productLimitModeCombo, 0, 0)
        layout.Controls.Add(_productQuantityLimit, 1, 0)
        _productLimitExampleLabel.Dock = DockStyle.Fill
        layout.Controls.Add(_productLimitExampleLabel, 0, 1)
        layout.SetColumnSpan(_productLimitExampleLabel, 2)
        Return layout
    End Function

    ''' <summary>
    ''' Start and end, weekdays, the all-hours box (row 3, column 1, with no field label), daily
    ''' hours, and the live schedule example.
    ''' </summary>
    Private Function BuildSchedulePage() As Control
        Dim table As New TableLayoutPanel() With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = 2, .RowCount = 6, .Padding = New Padding(22), .BackColor = Color.White}
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 210.0F))
        table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 92.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 46.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 58.0F))
        table.RowStyles.Add(New RowStyle(SizeType.Absolute, 84.0F))
        AddLabeledControl(table, 0, "Bu tarixdə başlasın *", _startDateTime)
        AddLabeledControl(table, 1, "Bu tarixdə avtomatik bitsin *", _endDateTime)
        AddLabeledControl(table, 2, "Həftənin hansı günləri? *", CreateWeekdayPanel())
        table.Controls.Add(_allHoursCheck, 1, 3)
        Dim timeHost As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.LeftToRight, .WrapContents = False}
        timeHost.Controls.Add(_dailyStart)
        timeHost.Controls.Add(New Label() With {.AutoSize = False, .Width = 42, .Height = 32, .Text = "—", .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)})
        timeHost.Controls.Add(_dailyEnd)
        AddLabeledControl(table, 4, "Yalnız bu saatlarda işləsin", timeHost)
        AddLabeledControl(table, 5, "Kassada belə yoxlanacaq", _scheduleExampleLabel)
        Return WrapPage("Nə vaxt işləyəcək?", "Bitmə vaxtı çatanda kampaniya özü dayanır. 22:00–02:00 seçimi gecə yarısını keçən saat aralığıdır.", table)
    End Function

    ''' <summary>
    ''' The read-only rich text box is refilled by ShowPage each time the last page is entered.
    ''' </summary>
    Private Function BuildSummaryPage() As Control
        Dim panel As New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(26), .BackColor = Color.White}
        panel.Controls.Add(_summaryText)
        Return WrapPage("Kassada işləyəcək qaydanı son dəfə yoxlayın", "Əvvəl qaralama kimi yadda saxlanacaq; kassada işləməsi üçün sonra ""Yayımla"" düyməsini basmalısınız.", panel, True)
    End Function

    ''' <summary>
    ''' Stacks a title row, a hint row and the content. With fillContent the last row stretches and
    ''' the content is docked Fill, as the target and summary pages need; otherwise the content is
    ''' docked Top.
    ''' </summary>
    Private Shared Function WrapPage(title As String, hint As String, content As Control, Optional fillContent As Boolean = False) As Control
        Dim host As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 1, .RowCount = 3, .BackColor = SatisKampaniyaUiStyle.PageBackground, .AutoScroll = True}
        host.RowStyles.Add(New RowStyle(SizeType.Absolute, 42.0F))
        host.RowStyles.Add(New RowStyle(SizeType.Absolute, 46.0F))
        host.RowStyles.Add(New RowStyle(If(fillContent, SizeType.Percent, SizeType.Absolute), If(fillContent, 100.0F, 0.0F)))
        host.Controls.Add(SatisKampaniyaUiStyle.CreateTitle(title, 14.0F), 0, 0)
        host.Controls.Add(SatisKampaniyaUiStyle.CreateHint(hint), 0, 1)
        content.Dock = If(fillContent, DockStyle.Fill, DockStyle.Top)
        host.Controls.Add(content, 0, 2)
        Return host
    End Function

    ''' <summary>
    ''' Overwrites the Dock and Margin of the control it is given, so layout set on that control
    ''' before the call is lost.
    ''' </summary>
    Private Shared Sub AddLabeledControl(table As TableLayoutPanel, row As Integer, labelText As String, control As Control)
        table.Controls.Add(CreateFieldLabel(labelText), 0, row)
        control.Dock = DockStyle.Fill
        control.Margin = New Padding(0, 6, 0, 6)
        table.Controls.Add(control, 1, row)
    End Sub

    ''' <summary>
    ''' Column-0 label used on every form page, top aligned so it lines up with taller inputs such
    ''' as the multi-line description.
    ''' </summary>
    Private Shared Function CreateFieldLabel(text As String) As Label
        Return New Label() With {.Dock = DockStyle.Fill, .Text = text, .TextAlign = ContentAlignment.TopLeft, .Font = New Font("Segoe UI", 10.0F, FontStyle.Bold), .ForeColor = SatisKampaniyaUiStyle.TextColor, .Margin = New Padding(0, 6, 12, 6), .Padding = New Padding(0, 2, 0, 0)}
    End Function

    Private Shared Function CreateUnitLabel(text As String) As Label
        Return New Label() With {.Dock = DockStyle.Fill, .Text = text, .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold), .ForeColor = SatisKampaniyaUiStyle.TextColor}
    End Function

    Private Shared Function CreateExampleLabel() As Label
        Return New Label() With {.Dock = DockStyle.Fill, .AutoEllipsis = True, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font("Segoe UI", 9.25F), .ForeColor = SatisKampaniyaUiStyle.MutedTextColor, .Padding = New Padding(0, 2, 0, 0)}
    End Function

    Private Shared Function CreateTextBox(maxLength As Integer, Optional multiline As Boolean = False) As TextBox
        Return New TextBox() With {.MaxLength = maxLength, .Multiline = multiline, .ScrollBars = If(multiline, ScrollBars.Vertical, ScrollBars.None), .Font = New Font("Segoe UI", 10.5F), .BorderStyle = BorderStyle.FixedSingle}
    End Function

    Private Shared Function CreateComboBox() As ComboBox
        Return New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Font = New Font("Segoe UI", 10.5F), .IntegralHeight = False, .DropDownHeight = 260}
    End Function

    ''' <summary>
    ''' The minimum is always 0, so these inputs can never hold a negative value.
    ''' </summary>
    Private Shared Function CreateDecimalInput(decimalPlaces As Integer, maximum As Decimal, Optional thousandsSeparator As Boolean = True) As NumericUpDown
        Return New NumericUpDown() With {.DecimalPlaces = decimalPlaces, .Maximum = maximum, .Minimum = 0D, .ThousandsSeparator = thousandsSeparator, .Font = New Font("Segoe UI", 10.5F), .TextAlign = HorizontalAlignment.Right}
    End Function

    Private Shared Function CreateDateTimeInput() As DateTimePicker
        Return New DateTimePicker() With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "dd.MM.yyyy  HH:mm", .ShowUpDown = False, .Font = New Font("Segoe UI", 10.5F)}
    End Function

    Private Shared Function CreateTimeInput() As DateTimePicker
        Return New DateTimePicker() With {.Format = DateTimePickerFormat.Custom, .CustomFormat = "HH:mm", .ShowUpDown = True, .Width = 130, .Font = New Font("Segoe UI", 10.5F)}
    End Function

    Private Shared Function CreateControlWithExample(input As Control, example As Label) As Control
        Dim layout As New TableLayoutPanel() With {.ColumnCount = 1, .RowCount = 2, .Dock = DockStyle.Fill, .Margin = New Padding(0)}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        input.Dock = DockStyle.Fill
        input.Margin = New Padding(0)
        example.Dock = DockStyle.Fill
        layout.Controls.Add(input, 0, 0)
        layout.Controls.Add(example, 0, 1)
        Return layout
    End Function

    Private Shared Function CreateAmountInput(input As NumericUpDown, unitLabel As Label, example As Label) As Control
        Dim layout As New TableLayoutPanel() With {.ColumnCount = 2, .RowCount = 2, .Dock = DockStyle.Fill, .Margin = New Padding(0)}
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 52.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        input.Dock = DockStyle.Fill
        input.Margin = New Padding(0)
        layout.Controls.Add(input, 0, 0)
        layout.Controls.Add(unitLabel, 1, 0)
        layout.Controls.Add(example, 0, 1)
        layout.SetColumnSpan(example, 2)
        Return layout
    End Function

    ''' <summary>
    ''' The input starts disabled; MinimumQuantityChanged and MinimumBasketChanged enable it only
    ''' while its check box is checked.
    ''' </summary>
    Private Shared Function CreateOptionalInput(checkBox As CheckBox, input As NumericUpDown, example As Label) As Control
        Dim layout As New TableLayoutPanel() With {.ColumnCount = 2, .RowCount = 2, .Dock = DockStyle.Fill, .Margin = New Padding(0)}
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 210.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0F))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        checkBox.Dock = DockStyle.Fill
        input.Dock = DockStyle.Fill
        input.Enabled = False
        layout.Controls.Add(checkBox, 0, 0)
        layout.Controls.Add(input, 1, 0)
        layout.Controls.Add(example, 0, 1)
        layout.SetColumnSpan(example, 2)
        Return layout
    End Function

    ''' <summary>
    ''' Instance method because it fills _dayChecks. All seven days start checked, so a new campaign
    ''' covers every weekday until the user unticks some.
    ''' </summary>
    Private Function CreateWeekdayPanel() As Control
        Dim panel As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.LeftToRight, .WrapContents = True}
        For Each day In New KeyValuePair(Of KampaniyaHefteninGunleri, String)() {New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.BazarErtesi, "Bazar ertəsi"), New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.CersenbeAxsami, "Çərşənbə axşamı"), New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.Cersenbe, "Çərşənbə"), New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.CumeAxsami, "Cümə axşamı"), New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.Cume, "Cümə"), New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.Senbe, "Şənbə"), New KeyValuePair(Of KampaniyaHefteninGunleri, String)(KampaniyaHefteninGunleri.Bazar, "Bazar")}
            Dim check As New CheckBox() With {.Text = day.Value, .AutoSize = True, .Checked = True, .Margin = New Padding(0, 6, 18, 0), .Font = New Font("Segoe UI", 9.5F)}
            _dayChecks(day.Key) = check
            panel.Controls.Add(check)
        Next
        Return panel
    End Function

    Private Shared Function CreateAllProductsInfo() As Panel
        Dim panel As New Panel() With {.Dock = DockStyle.Fill, .BackColor = Color.FromArgb(235, 246, 255), .Padding = New Padding(28), .Visible = True}
        panel.Controls.Add(New Label() With {.Dock = DockStyle.Fill, .Text = "Diqqət: bu kampaniya mağazadakı BÜTÜN aktiv məhsullara tətbiq olunacaq." & Environment.NewLine & Environment.NewLine & "Yalnız bəzi məhsullarda işləməlidirsə, yuxarıdakı siyahıdan başqa seçim edin.", .TextAlign = ContentAlignment.MiddleCenter, .Font = New Font("Segoe UI", 12.0F, FontStyle.Bold), .ForeColor = SatisKampaniyaUiStyle.PrimaryColor})
        Return panel
    End Function

    ''' <summary>
    ''' Every input ends in RefreshGuidance, which recomputes all five example labels, not only the
    ''' one tied to the changed input. The check boxes and the limit combo first also switch their
    ''' dependent inputs on or off.
    ''' </summary>
    Private Sub WireControlEvents()
        AddHandler _targetTypeCombo.SelectedIndexChanged, AddressOf TargetTypeChanged
        AddHandler _targetSelector.SelectionChanged, Sub() RefreshGuidance()
        AddHandler _discountTypeCombo.SelectedIndexChanged, AddressOf DiscountTypeChanged
        AddHandler _discountValue.ValueChanged, Sub() RefreshGuidance()
        AddHandler _minimumQuantityCheck.CheckedChanged, AddressOf MinimumQuantityChanged
        AddHandler _minimumQuantity.ValueChanged, Sub() RefreshGuidance()
        AddHandler _minimumBasketCheck.CheckedChanged, AddressOf MinimumBasketChanged
        AddHandler _minimumBasket.ValueChanged, Sub() RefreshGuidance()
        AddHandler _productLimitModeCombo.SelectedIndexChanged, AddressOf ProductLimitModeChanged
        AddHandler _productQuantityLimit.ValueChanged, Sub() RefreshGuidance()
        AddHandler _allHoursCheck.CheckedChanged, AddressOf AllHoursChanged
        AddHandler _startDateTime.ValueChanged, Sub() RefreshGuidance()
        AddHandler _endDateTime.ValueChanged, Sub() RefreshGuidance()
        AddHandler _dailyStart.ValueChanged, Sub() RefreshGuidance()
        AddHandler _dailyEnd.ValueChanged, Sub() RefreshGuidance()

        For Each check In _dayChecks.Values
            AddHandler check.CheckedChanged, Sub() RefreshGuidance()
        Next
    End Sub

    ''' <summary>
    ''' The value is kept when the box is unticked; only BuildModelFromControls drops it by storing
    ''' Nothing.
    ''' </summary>
    Private Sub MinimumQuantityChanged(sender As Object, e As EventArgs)
        _minimumQuantity.Enabled = _minimumQuantityCheck.Checked
        RefreshGuidance()
    End Sub

    Private Sub MinimumBasketChanged(sender As Object, e As EventArgs)
        _minimumBasket.Enabled = _minimumBasketCheck.Checked
        RefreshGuidance()
    End Sub

    ''' <summary>
    ''' Recomputes every example label from the current control values; it is called after each edit
    ''' and once after defaults or a loaded campaign are applied.
    ''' </summary>
    Private Sub RefreshGuidance()
        RefreshTargetGuidance()
        RefreshDiscountGuidance()
        RefreshMinimumGuidance()
        RefreshProductLimitGuidance()
        RefreshScheduleGuidance()
    End Sub

    ''' <summary>
    ''' No type selected is an error. All products is ready at once. Any other type is judged by how
    ''' many keys are checked in the selector: 0 is an error, and 3 reads "3 seçim edilib".
    ''' </summary>
    Private Sub RefreshTargetGuidance()
        If _targetTypeCombo.SelectedItem Is Nothing Then
            SetGuidance(_targetExampleLabel, GuidanceState.Xeta, "Kampaniyanın hansı məhsullarda işləyəcəyini seçin.")
            Return
        End If
        Dim targetType As SatisKampaniyaHedefNovu = CurrentTargetType()
        If targetType = SatisKampaniyaHedefNovu.ButunMehsullar Then
            SetGuidance(_targetExampleLabel, GuidanceState.Hazirdir, "Mağazadakı bütün aktiv məhsullar kampaniyaya uyğun olacaq.")
            Return
        End If
        Dim selectedCount As Integer = _targetSelector.SelectedKeys.Count
        If selectedCount = 0 Then
            SetGuidance(_targetExampleLabel, GuidanceState.Xeta, "Aşağıdakı siyahıdan ən az bir seçim edin.")
        Else
            SetGuidance(_targetExampleLabel, GuidanceState.Hazirdir, selectedCount & " seçim edilib. Yalnız həmin seçimlərə aid məhsullar yoxlanacaq.")
        End If
    End Sub

    ''' <summary>
    ''' Returns before any discount type exists. Each type rewrites the value label, the unit and a
    ''' worked example built from the current value.
    ''' </summary>
    Private Sub RefreshDiscountGuidance()
        If _discountTypeCombo.SelectedItem Is Nothing Then Return
        Select Case CurrentDiscountType()
            Case SatisKampaniyaEndirimNovu.Faiz
                _discountValueLabel.Text = "Endirim faizi neçə olsun? *"
                _discountValueUnitLabel.Text = "%"
                ' Percent example on a fixed price of 100 ₼: with 5 it shows 100 − (100 × 5 ÷ 100)
                ' = 95.00 ₼. Math.Max keeps the payment from showing below zero.
                Dim examplePrice As Decimal = 100D, examplePayment As Decimal = Math.Max(0D, examplePrice * (100D - _discountValue.Value) / 100D)
                Dim example As String = "Nümunə: normal qiymət " & examplePrice.ToString("0.00") & " ₼, endirim " & _discountValue.Value.ToString("0.##") & "%-dir. Hesab: " & examplePrice.ToString("0.00") & " − (" & examplePrice.ToString("0.00") & " × " & _discountValue.Value.ToString("0.##") & " ÷ 100) = " & examplePayment.ToString("0.00") & " ₼. Kassada müştəri " & examplePayment.ToString("0.00") & " ₼ ödəyəcək."
                ' Same range rule as ValidateCurrentPage case 2: zero, or anything above 100, is
                ' marked as an error.
                If _discountValue.Value <= 0D OrElse _discountValue.Value > 100D Then
                    SetGuidance(_discountExampleLabel, GuidanceState.Xeta, "Faiz 0-dan böyük, 100-dən çox olmamalıdır. " & example)
                Else
                    SetGuidance(_discountExampleLabel, GuidanceState.Hazirdir, example)
                End If
            Case SatisKampaniyaEndirimNovu.SabitMebleg
                _discountValueLabel.Text = "Hər ədədin qiymətindən neçə ₼ çıxılsın? *"
                _discountValueUnitLabel.Text = "₼"
                ' The example price is at least 100 and always 10 above the discount, so the shown
                ' payment never drops below 10. A discount of 120 gives a price of 130 and a
                ' payment of 10.00; a discount of 2 gives 100 − 2 = 98.00.
                Dim examplePrice As Decimal = Math.Max(100D, _discountValue.Value + 10D), examplePayment As Decimal = Math.Max(0D, examplePrice - _discountValue.Value)
                Dim example As String = "Nümunə: normal qiymət " & examplePrice.ToString("0.00") & " ₼, hər ədədə endirim " & _discountValue.Value.ToString("0.00") & " ₼-dir. Hesab: " & examplePrice.ToString("0.00") & " − " & _discountValue.Value.ToString("0.00") & " = " & examplePayment.ToString("0.00") & " ₼. Kassada hər ədəd " & examplePayment.ToString("0.00") & " ₼ olacaq."
                If _discountValue.Value <= 0D Then
                    SetGuidance(_discountExampleLabel, GuidanceState.Xeta, "Endirim məbləği 0-dan böyük olmalıdır. " & example)
                Else
                    SetGuidance(_discountExampleLabel, GuidanceState.Hazirdir, example)
                End If
            Case SatisKampaniyaEndirimNovu.KampaniyaQiymeti
                _discountValueLabel.Text = "Yeni satış qiyməti neçə ₼ olsun? *"
                _discountValueUnitLabel.Text = "₼"
                ' The value is the new unit price itself. The example price uses the same formula
                ' only to show a higher normal price: with 25, the normal price is 100.00 and the
                ' customer pays 25.00. Zero is accepted.
                Dim examplePrice As Decimal = Math.Max(100D, _discountValue.Value + 10D)
                Dim example As String = "Nümunə: normal qiymət " & examplePrice.ToString("0.00") & " ₼ olsa da, kampaniya qiyməti birbaşa " & _discountValue.Value.ToString("0.00") & " ₼ olacaq. Müştəri kassada hər ədədə " & _discountValue.Value.ToString("0.00") & " ₼ ödəyəcək."
                If _discountValue.Value < 0D Then
                    SetGuidance(_discountExampleLabel, GuidanceState.Xeta, "Kampaniya qiyməti mənfi ola bilməz. " & example)
                Else
                    SetGuidance(_discountExampleLabel, GuidanceState.Hazirdir, example)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Both optional conditions follow the same rule: unticked shows the neutral green ManeDeyil
    ''' text; ticked with 0 is an error; otherwise the threshold is shown, quantity with up to three
    ''' decimals (2.5 shows as "2.5").
    ''' </summary>
    Private Sub RefreshMinimumGuidance()
        If _minimumQuantityCheck.Checked Then
            If _minimumQuantity.Value <= 0D Then
                SetGuidance(_minimumQuantityExampleLabel, GuidanceState.Xeta, "Minimum say 0-dan böyük olmalıdır.")
            Else
                SetGuidance(_minimumQuantityExampleLabel, GuidanceState.Hazirdir, "Eyni məhsuldan " & _minimumQuantity.Value.ToString("0.###") & " ədədə çatmayanda endirim işləməyəcək; çatanda tətbiq olunacaq.")
            End If
        Else
            SetGuidance(_minimumQuantityExampleLabel, GuidanceState.ManeDeyil, "Minimum məhsul sayı şərti bağlıdır.")
        End If

        If _minimumBasketCheck.Checked Then
            If _minimumBasket.Value <= 0D Then
                SetGuidance(_minimumBasketExampleLabel, GuidanceState.Xeta, "Minimum səbət məbləği 0-dan böyük olmalıdır.")
            Else
                SetGuidance(_minimumBasketExampleLabel, GuidanceState.Hazirdir, "Səbətin endirimdən əvvəlki məbləği " & _minimumBasket.Value.ToString("0.00") & " ₼-ə çatmayanda kampaniya işləməyəcək; çatanda işləyəcək.")
            End If
        Else
            SetGuidance(_minimumBasketExampleLabel, GuidanceState.ManeDeyil, "Minimum səbət məbləği şərti bağlıdır.")
        End If
    End Sub

    ''' <summary>
    ''' Any index other than 1, including -1 (nothing selected), is treated as no limit.
    ''' </summary>
    Private Sub RefreshProductLimitGuidance()
        If _productLimitModeCombo.SelectedIndex <> 1 Then
            SetGuidance(_productLimitExampleLabel, GuidanceState.ManeDeyil, "Satış həddi yoxdur; kampaniya bitənədək uyğun məhsullar kampaniyalı satıla bilər.")
        ElseIf _productQuantityLimit.Value <= 0D Then
            SetGuidance(_productLimitExampleLabel, GuidanceState.Xeta, "Kampaniyalı satış həddi 0-dan böyük olmalıdır.")
        Else
            SetGuidance(_productLimitExampleLabel, GuidanceState.Hazirdir, _productQuantityLimit.Value.ToString("0.###") & " yazılıb: A məhsulu bütün kassalarda toplam " & _productQuantityLimit.Value.ToString("0.###") & " ədədə çatanda onun endirimi dayanacaq; B məhsulu ayrıca hesablanacaq.")
        End If
    End Sub

    ''' <summary>
    ''' Builds its text from the same inputs BuildModelFromControls uses; the daily times become
    ''' Nothing under all-hours, and SaatAraligiMetni receives them that way.
    ''' </summary>
    Private Sub RefreshScheduleGuidance()
        If _dayChecks.Count = 0 Then Return
        Dim dailyStart = If(_allHoursCheck.Checked, Nothing, CType(_dailyStart.Value.TimeOfDay, TimeSpan?))
        Dim dailyEnd = If(_allHoursCheck.Checked, Nothing, CType(_dailyEnd.Value.TimeOfDay, TimeSpan?))
        Dim days = CurrentWeekdays()
        Dim description As String = _startDateTime.Value.ToString("dd.MM.yyyy HH:mm") & " tarixindən " & _endDateTime.Value.ToString("dd.MM.yyyy HH:mm") & " tarixinədək; " & SatisKampaniyaMetnleri.HefteninGunleriMetni(days) & "; " & SatisKampaniyaMetnleri.SaatAraligiMetni(dailyStart, dailyEnd) & "."
        ' Three quick errors come first: start not before end, no weekday ticked, or equal daily
        ' times such as 09:00–09:00. A daily start later than the daily end is not rejected here.
        If _startDateTime.Value >= _endDateTime.Value OrElse days = KampaniyaHefteninGunleri.HecBiri OrElse (dailyStart.HasValue AndAlso dailyEnd.HasValue AndAlso dailyStart.Value = dailyEnd.Value) Then
            SetGuidance(_scheduleExampleLabel, GuidanceState.Xeta, "Vaxt seçimi natamamdır. Başlama, bitmə, gün və saatları yoxlayın.")
        ElseIf Not SatisKampaniyaQaydalari.IslemeAniVar(_startDateTime.Value, _endDateTime.Value, days, dailyStart, dailyEnd) Then
            SetGuidance(_scheduleExampleLabel, GuidanceState.Xeta, "Tarix, gün və saat seçimi bir-biri ilə kəsişmir; kampaniya heç vaxt aktiv olmayacaq.")
        Else
            SetGuidance(_scheduleExampleLabel, GuidanceState.Hazirdir, description & " Bitmə vaxtı çatanda avtomatik dayanacaq.")
        End If
    End Sub

    ''' <summary>
    ''' Only the prefix and colour depend on the state; the message is appended unchanged.
    ''' </summary>
    Private Shared Sub SetGuidance(label As Label, state As GuidanceState, message As String)
        Select Case state
            Case GuidanceState.Hazirdir
                label.Text = "✓ İŞLƏYƏCƏK — " & message
                label.ForeColor = SatisKampaniyaUiStyle.SuccessColor
            Case GuidanceState.ManeDeyil
                label.Text = "✓ YAYIMLAMAĞA MANE DEYİL — " & message
                label.ForeColor = SatisKampaniyaUiStyle.SuccessColor
            Case Else
                label.Text = "✕ YAYIMLANMAYACAQ — " & message
                label.ForeColor = SatisKampaniyaUiStyle.DangerColor
        End Select
    End Sub

    ''' <summary>
    ''' Defaults are the first target and discount items, a value of 5, no sales limit, a start one
    ''' minute from now, an end seven days from now, and daily hours 09:00–18:00 (disabled while
    ''' all-hours is on). RefreshGuidance runs after Finally, once _initializing is cleared.
    ''' </summary>
    Private Sub InitializeNewModel()
        _initializing = True
        Try
            _model = New SatisKampaniyaModel()
            ' Fires TargetTypeChanged, which neither caches nor loads anything while _initializing
            ' is True.
            _targetTypeCombo.SelectedIndex = 0
            _discountTypeCombo.SelectedIndex = 0
            _discountValue.Value = 5D
            _productLimitModeCombo.SelectedIndex = 0
            ApplyProductLimitMode()
            _startDateTime.Value = DateTime.Now.AddMinutes(1D)
            _endDateTime.Value = DateTime.Now.AddDays(7D)
            _dailyStart.Value = Date.Today.AddHours(9D)
            _dailyEnd.Value = Date.Today.AddHours(18D)
            ' _lastTargetType and the visible panel are set to ButunMehsullar directly, not read
            ' back from the combo.
            _lastTargetType = SatisKampaniyaHedefNovu.ButunMehsullar
            ApplyTargetMode(_lastTargetType)
            ApplyAllHoursMode()
        Finally
            _initializing = False
        End Try
        RefreshGuidance()
    End Sub

    ''' <summary>
    ''' Setting NumericUpDown.Value outside Minimum..Maximum throws, so stored values are forced
    ''' into range first. For example, 150 against a maximum of 100 becomes 100.
    ''' </summary>
    Private Shared Function ClampValue(input As NumericUpDown, value As Decimal) As Decimal
        Return Math.Min(input.Maximum, Math.Max(input.Minimum, value))
    End Function

    ''' <summary>
    ''' Linear search on Deyer; if no item matches, the current selection stays as it was.
    ''' </summary>
    Private Shared Sub SelectComboValue(combo As ComboBox, value As Integer)
        For i = 0 To combo.Items.Count - 1
            Dim item = TryCast(combo.Items(i), SatisKampaniyaSecimElementi)
            If item IsNot Nothing AndAlso item.Deyer = value Then
                combo.SelectedIndex = i
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The selector and the notice fill the same host. Visibility picks one of them, and the
    ''' BringToFront calls leave the visible one on top.
    ''' </summary>
    Private Sub ApplyTargetMode(targetType As SatisKampaniyaHedefNovu)
        Dim isProductSpecific As Boolean = targetType <> SatisKampaniyaHedefNovu.ButunMehsullar
        _targetSelector.Visible = isProductSpecific
        _allProductsInfo.Visible = Not isProductSpecific
        _allProductsInfo.BringToFront()
        If isProductSpecific Then _targetSelector.BringToFront()
    End Sub

    ''' <summary>
    ''' Percent allows 0–100 in steps of 0.5; other types allow up to 1,000,000,000 in steps of 0.1.
    ''' Switching from a fixed 250 ₼ to percent brings the value down to 100.
    ''' </summary>
    Private Sub DiscountTypeChanged(sender As Object, e As EventArgs)
        Dim discountType = CurrentDiscountType()
        If discountType = SatisKampaniyaEndirimNovu.Faiz Then
            _discountValue.Maximum = 100D
            _discountValue.DecimalPlaces = 2
            _discountValue.Increment = 0.5D
        Else
            _discountValue.Maximum = 1000000000D
            _discountValue.DecimalPlaces = 2
            _discountValue.Increment = 0.1D
        End If
        If _discountValue.Value > _discountValue.Maximum Then _discountValue.Value = _discountValue.Maximum
        RefreshGuidance()
    End Sub

    Private Sub ProductLimitModeChanged(sender As Object, e As EventArgs)
        ApplyProductLimitMode()
        RefreshGuidance()
    End Sub

    ''' <summary>
    ''' Kept separate from the event handler so InitializeNewModel and ApplyModelToControlsAsync can
    ''' apply the mode without triggering a guidance refresh.
    ''' </summary>
    Private Sub ApplyProductLimitMode()
        _productQuantityLimit.Enabled = _productLimitModeCombo.SelectedIndex = 1
    End Sub

    Private Sub AllHoursChanged(sender As Object, e As EventArgs)
        ApplyAllHoursMode()
        RefreshGuidance()
    End Sub

    ''' <summary>
    ''' The pickers are only disabled, so their values survive; BuildModelFromControls ignores them
    ''' while all-hours is checked.
    ''' </summary>
    Private Sub ApplyAllHoursMode()
        _dailyStart.Enabled = Not _allHoursCheck.Checked
        _dailyEnd.Enabled = Not _allHoursCheck.Checked
    End Sub

    ''' <summary>
    ''' Going back never validates; only forward moves are checked.
    ''' </summary>
    Private Sub BackClick(sender As Object, e As EventArgs)
        If _busy OrElse _pageIndex <= 0 Then Return
        ShowPage(_pageIndex - 1)
    End Sub

    ''' <summary>
    ''' Blocked while busy, on the last page, or when the current page fails; ValidateCurrentPage
    ''' shows its own message.
    ''' </summary>
    Private Sub NextClick(sender As Object, e As EventArgs)
        If _busy OrElse _pageIndex >= _pages.Count - 1 OrElse Not ValidateCurrentPage() Then Return
        ShowPage(_pageIndex + 1)
    End Sub

    ''' <summary>
    ''' Returns OK once a draft has been saved in this window, even though the user closes without
    ''' publishing; otherwise returns Cancel.
    ''' </summary>
    Private Sub CancelClick(sender As Object, e As EventArgs)
        Me.DialogResult = If(_saved, DialogResult.OK, DialogResult.Cancel)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Indexes outside the list are ignored. For index 2 the step line reads "3/5 — Qiymət və
    ''' tətbiq şərtləri", so the titles array must keep exactly five entries in page order.
    ''' </summary>
    Private Sub ShowPage(index As Integer)
        If index < 0 OrElse index >= _pages.Count Then Return
        _pageIndex = index
        For i = 0 To _pages.Count - 1
            _pages(i).Visible = i = index
            If i = index Then _pages(i).BringToFront()
        Next
        Dim titles() As String = {"Ad və qeyd", "Hansı məhsullarda?", "Qiymət və tətbiq şərtləri", "Tarix, gün və saatlar", "Kassada işləyəcək qaydanı yoxlayın"}
        _stepLabel.Text = String.Format("{0}/5 — {1}", index + 1, titles(index))
        _stepTitleLabel.Text = If(_campaignId > 0, "Satış kampaniyasını dəyişdir", "Yeni satış kampaniyası")
        _backButton.Enabled = index > 0
        ' After a save, Back, Next and Save stay hidden on any later call as well, which matches
        ' what SaveClick already set.
        _backButton.Visible = Not _saved
        _nextButton.Visible = index < 4 AndAlso Not _saved
        _saveButton.Visible = index = 4 AndAlso Not _saved
        ' The summary is rebuilt on every entry from the current controls. Any exception is
        ' replaced by a fixed message so the page still opens.
        If index = 4 Then
            Try
                _summaryText.Text = BuildSummary(BuildModelFromControls())
            Catch
                _summaryText.Text = "Yekun məlumat hazırlanmadı."
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Checks only the page on screen. Within a page the rules run in a fixed order and only the
    ''' first failure is reported, in a warning box titled "Bu addımı düzəldin".
    ''' </summary>
    Private Function ValidateCurrentPage() As Boolean
        Dim message As String = Nothing
        Select Case _pageIndex
            Case 0
                If String.IsNullOrWhiteSpace(_nameText.Text) Then message = "Kampaniya adı boş qala bilməz." & Environment.NewLine & "Nümunə: «A qrupu üçün 5% endirim» və ya «Həftəsonu xüsusi qiymət»."
            Case 1
                If CurrentTargetType() <> SatisKampaniyaHedefNovu.ButunMehsullar AndAlso _targetSelector.SelectedKeys.Count = 0 Then message = "Kampaniyanın işləyəcəyi sahəni seçmisiniz, amma siyahıda heç nə işarələməmisiniz." & Environment.NewLine & "Nümunə: «Məhsul qrupları» seçilibsə, aşağıdakı siyahıdan A qrupunu işarələyin."
            Case 2
                Dim discountType = CurrentDiscountType()
                ' Each later check runs only while message is still Nothing. A bad percent
                ' together with a zero basket therefore reports only the percent. A campaign price
                ' has no value check on this page.
                If discountType = SatisKampaniyaEndirimNovu.Faiz AndAlso (_discountValue.Value <= 0D OrElse _discountValue.Value > 100D) Then message = "Endirim faizi 0-dan böyük, 100-dən çox olmamalıdır." & Environment.NewLine & "Nümunə: 2 yazsanız, 100 ₼ − 2% = 98 ₼ olacaq."
                If message Is Nothing AndAlso discountType = SatisKampaniyaEndirimNovu.SabitMebleg AndAlso _discountValue.Value <= 0D Then message = "Hər ədədə verilən endirim məbləği 0-dan böyük olmalıdır." & Environment.NewLine & "Nümunə: 2 ₼ yazsanız, 100 ₼ − 2 ₼ = 98 ₼ olacaq."
                If message Is Nothing AndAlso _minimumQuantityCheck.Checked AndAlso _minimumQuantity.Value <= 0D Then message = "Minimum məhsul sayı 0-dan böyük olmalıdır." & Environment.NewLine & "Nümunə: 2 yazsanız, eyni məhsuldan ən az 2 ədəd alınanda endirim başlayacaq."
                If message Is Nothing AndAlso _minimumBasketCheck.Checked AndAlso _minimumBasket.Value <= 0D Then message = "Minimum səbət məbləği 0-dan böyük olmalıdır." & Environment.NewLine & "Nümunə: 50 ₼ yazsanız, 49,99 ₼ səbətdə endirim işləməyəcək."
                If message Is Nothing AndAlso _productLimitModeCombo.SelectedIndex = 1 AndAlso _productQuantityLimit.Value <= 0D Then message = "Kampaniyalı satış həddi 0-dan böyük olmalıdır." & Environment.NewLine & "Nümunə: 50 yazsanız, hər məhsul ayrıca 50 kampaniyalı ədədə çatanda həmin məhsul üçün endirim dayanacaq."
            ' Same order as RefreshScheduleGuidance, so the popup and the red label name the same
            ' problem.
            Case 3
                If _startDateTime.Value >= _endDateTime.Value Then
                    message = "Bitmə vaxtı başlama vaxtından sonra olmalıdır." & Environment.NewLine & "Nümunə: kampaniya 01.08.2026 09:00-da başlayırsa, 01.08.2026 18:00-da və ya daha sonra bitsin."
                ElseIf CurrentWeekdays() = KampaniyaHefteninGunleri.HecBiri Then
                    message = "Kampaniyanın işləyəcəyi ən az bir həftə gününü seçin." & Environment.NewLine & "Nümunə: yalnız həftəsonu üçündürsə Şənbə və Bazar günlərini işarələyin."
                ElseIf Not _allHoursCheck.Checked AndAlso _dailyStart.Value.TimeOfDay = _dailyEnd.Value.TimeOfDay Then
                    message = "Gündəlik başlama və bitmə saatı eyni ola bilməz." & Environment.NewLine & "Bütün gün işləməlidirsə «Seçilən günlərdə bütün gün işləsin» seçin; yoxsa, məsələn 09:00–18:00 yazın."
                Else
                    If Not SatisKampaniyaQaydalari.IslemeAniVar(_startDateTime.Value, _endDateTime.Value, CurrentWeekdays(), If(_allHoursCheck.Checked, Nothing, CType(_dailyStart.Value.TimeOfDay, TimeSpan?)), If(_allHoursCheck.Checked, Nothing, CType(_dailyEnd.Value.TimeOfDay, TimeSpan?))) Then
                        message = "Seçdiyiniz tarix, həftə günü və saatlar bir-biri ilə uyğun gəlmir; kampaniya heç vaxt işləməyəcək." & Environment.NewLine & "Nümunə: tarix yalnız bazar ertəsinə düşürsə, həftə günlərində də Bazar ertəsini işarələyin."
                    End If
                End If
        End Select

        If String.IsNullOrWhiteSpace(message) Then Return True
        ShowRuleError(message, "Bu addımı düzəldin")
        Return False
    End Function

    ''' <summary>
    ''' Writes into the existing _model instance, keeping fields the controls do not cover, such as
    ''' Id; a fresh model is only a fallback. Unticked options become Nothing, all products gets an
    ''' empty key list, and all-hours clears both daily times. Nothing is validated here.
    ''' </summary>
    Private Function BuildModelFromControls() As SatisKampaniyaModel
        Dim item = If(_model, New SatisKampaniyaModel())
        item.Ad = _nameText.Text
        item.Aciqlama = _descriptionText.Text
        item.HedefNovu = CurrentTargetType()
        item.HedefAcarlar = If(item.HedefNovu = SatisKampaniyaHedefNovu.ButunMehsullar, New List(Of String)(), _targetSelector.SelectedKeys)
        item.EndirimNovu = CurrentDiscountType()
        item.EndirimDeyeri = _discountValue.Value
        item.MinimumMiqdar = If(_minimumQuantityCheck.Checked, CType(_minimumQuantity.Value, Decimal?), Nothing)
        item.MinimumSebetMeblegi = If(_minimumBasketCheck.Checked, CType(_minimumBasket.Value, Decimal?), Nothing)
        item.MehsulUzreMiqdarLimiti = If(_productLimitModeCombo.SelectedIndex = 1, CType(_productQuantityLimit.Value, Decimal?), Nothing)
        item.BaslamaVaxti = _startDateTime.Value
        item.BitmeVaxti = _endDateTime.Value
        item.HefteninGunleri = CurrentWeekdays()
        item.GunBaslamaSaati = If(_allHoursCheck.Checked, Nothing, CType(_dailyStart.Value.TimeOfDay, TimeSpan?))
        item.GunBitmeSaati = If(_allHoursCheck.Checked, Nothing, CType(_dailyEnd.Value.TimeOfDay, TimeSpan?))
        Return item
    End Function

    ''' <summary>
    ''' With nothing selected this falls back to the enum value 0, cast without checking that it is
    ''' a defined member; CurrentDiscountType does the same.
    ''' </summary>
    Private Function CurrentTargetType() As SatisKampaniyaHedefNovu
        Dim item = TryCast(_targetTypeCombo.SelectedItem, SatisKampaniyaSecimElementi)
        Return If(item Is Nothing, CType(0, SatisKampaniyaHedefNovu), CType(item.Deyer, SatisKampaniyaHedefNovu))
    End Function

    Private Function CurrentDiscountType() As SatisKampaniyaEndirimNovu
        Dim item = TryCast(_discountTypeCombo.SelectedItem, SatisKampaniyaSecimElementi)
        Return If(item Is Nothing, CType(0, SatisKampaniyaEndirimNovu), CType(item.Deyer, SatisKampaniyaEndirimNovu))
    End Function

    ''' <summary>
    ''' Ticking Şənbə and Bazar gives Senbe Or Bazar. No ticks leaves HecBiri, which both the
    ''' guidance and the validation reject.
    ''' </summary>
    Private Function CurrentWeekdays() As KampaniyaHefteninGunleri
        Dim result As KampaniyaHefteninGunleri = KampaniyaHefteninGunleri.HecBiri
        For Each pair In _dayChecks
            If pair.Value.Checked Then result = result Or pair.Key
        Next
        Return result
    End Function

    ''' <summary>
    ''' Builds plain text for the read-only box. The count comes from the model, but the names come
    ''' from the selector's SelectedOptions. The discount line reuses _discountExampleLabel.Text, so
    ''' it reflects the last RefreshDiscountGuidance run.
    ''' </summary>
    Private Function BuildSummary(model As SatisKampaniyaModel) As String
        Dim targetText As String
        If model.HedefNovu = SatisKampaniyaHedefNovu.ButunMehsullar Then
            targetText = "Mağazadakı bütün aktiv məhsullar."
        Else
            ' Shows at most five non-blank names. With 8 keys the line shows five names and ends
            ' with "…"; with 3 keys and 3 names it ends with ".".
            Dim first = _targetSelector.SelectedOptions.Select(Function(item) item.Ad).Where(Function(name) Not String.IsNullOrWhiteSpace(name)).Take(5).ToList()
            targetText = SatisKampaniyaMetnleri.HedefNovuAdi(model.HedefNovu) & ": " & model.HedefAcarlar.Count & " seçim."
            If first.Count > 0 Then targetText &= " İlk seçimlər: " & String.Join(", ", first) & If(model.HedefAcarlar.Count > first.Count, "…", ".")
        End If

        ' Each optional rule always adds a line, either the condition itself or a "no condition"
        ' sentence, so the section never comes out empty.
        Dim rules As New List(Of String)
        If model.MinimumMiqdar.HasValue Then
            rules.Add("• Eyni məhsuldan " & model.MinimumMiqdar.Value.ToString("0.###") & " ədədə çatmayanda həmin məhsula endirim verilmir.")
        Else
            rules.Add("• Məhsul miqdarı üzrə başlama şərti yoxdur.")
        End If

        If model.MinimumSebetMeblegi.HasValue Then
            rules.Add("• Səbətin endirimdən əvvəlki məbləği " & model.MinimumSebetMeblegi.Value.ToString("0.00") & " ₼-ə çatmayanda kampaniya işləməyəcək.")
        Else
            rules.Add("• Səbət məbləği üzrə başlama şərti yoxdur.")
        End If

        If model.MehsulUzreMiqdarLimiti.HasValue Then
            rules.Add("• Hər məhsul bütün kassalarda ayrıca hesablanır; toplam " & model.MehsulUzreMiqdarLimiti.Value.ToString("0.###") & " kampaniyalı ədədə çatanda həmin məhsul üçün endirim dayanır.")
        Else
            rules.Add("• Kampaniya müddətində məhsul üzrə toplam satış həddi yoxdur.")
        End If

        Return "KAMPANİYANIN ADI" & Environment.NewLine &
               model.Ad.Trim() & Environment.NewLine & Environment.NewLine &
               "HANSI MƏHSULLARDA İŞLƏYƏCƏK?" & Environment.NewLine &
               targetText & Environment.NewLine & Environment.NewLine &
               "MÜŞTƏRİ NƏ QAZANACAQ?" & Environment.NewLine &
               SatisKampaniyaMetnleri.EndirimIzahi(model.EndirimNovu, model.EndirimDeyeri) & Environment.NewLine &
               _discountExampleLabel.Text & Environment.NewLine & Environment.NewLine &
               "NƏ VAXT TƏTBİQ OLUNACAQ VƏ DAYANACAQ?" & Environment.NewLine &
               String.Join(Environment.NewLine, rules) & Environment.NewLine & Environment.NewLine &
               "İŞLƏMƏ VAXTI" & Environment.NewLine &
               model.BaslamaVaxti.ToString("dd.MM.yyyy HH:mm") & " tarixindən " & model.BitmeVaxti.ToString("dd.MM.yyyy HH:mm") & " tarixinədək." & Environment.NewLine &
               SatisKampaniyaMetnleri.HefteninGunleriMetni(model.HefteninGunleri) & "; " & SatisKampaniyaMetnleri.SaatAraligiMetni(model.GunBaslamaSaati, model.GunBitmeSaati) & Environment.NewLine & Environment.NewLine &
               "EYNİ MƏHSUL ÜÇÜN BAŞQA KAMPANİYA VARSA" & Environment.NewLine &
               "Eyni məhsul və işləmə vaxtı başqa yayımlanmış kampaniya ilə üst-üstə düşərsə, sistem yayımlama əməliyyatını dayandıracaq." & Environment.NewLine &
               "Yeni kampaniya yalnız əvvəlki kampaniya bitəndən sonra və ya fərqli vaxtda başlaya bilər." & Environment.NewLine & Environment.NewLine &
               "YADDA SAXLAMA" & Environment.NewLine &
               """Yadda saxla"" qaralama yaradır. Kassada işləməsi üçün bundan sonra ""Yayımla"" düyməsini də basın." & Environment.NewLine & Environment.NewLine &
               "SİSTEMİN SAXLAYARKƏN VƏ YAYIMLAYARKƏN YOXLADIĞI QAYDALAR" & Environment.NewLine &
               "• Kampaniyanın adı, məhsul seçimi, endirim dəyəri və vaxtı boş və ya mənasız ola bilməz." & Environment.NewLine &
               "• Eyni məhsulda və eyni vaxtda işləyəcək iki kampaniya heç bir halda yayımlanmır." & Environment.NewLine &
               "• A və B qrupları ayrıdırsa, eyni tarixdə A-ya 5%, B-yə 6% endirim ayrıca yayımlana bilər." & Environment.NewLine &
               "• Eyni məhsul hər iki seçimə düşürsə, məhsul seçimini və ya işləmə vaxtını dəyişmək lazımdır."
    End Function

    ''' <summary>
    ''' Validate runs on the UI thread before SetBusy, so rule errors appear without a wait cursor.
    ''' Save runs on a thread-pool thread with a model already built from the controls, and the
    ''' model it returns replaces _model so Publish has an Id. On success the page area is disabled,
    ''' leaving only Publish and Close. Finally always clears the busy state, keeping the draft
    ''' message once saved.
    ''' </summary>
    Private Async Sub SaveClick(sender As Object, e As EventArgs)
        If _busy Then Return
        Try
            Dim model = BuildModelFromControls()
            _service.Validate(model)
            SetBusy(True, "Kampaniya yadda saxlanılır...")
            ' The lambda uses only the prebuilt model and the user id; no control is touched off
            ' the UI thread.
            _model = Await Task.Run(Function() _service.Save(model, _currentUserId))
            _saved = True
            _contentHost.Enabled = False
            _backButton.Visible = False
            _nextButton.Visible = False
            _saveButton.Visible = False
            _publishButton.Visible = True
            _cancelButton.Text = "Bağla"
            _busyLabel.Text = "Kampaniya qaralama kimi yadda saxlanıldı. İstəsəniz indi yayımlaya bilərsiniz."
            XtraMessageBox.Show(Me, "Kampaniya uğurla yadda saxlanıldı.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As SatisKampaniyaValidationException
            ShowRuleError(ex.Message, "Kampaniya saxlanmadı")
        Catch ex As Exception
            ShowError(ex.Message)
        Finally
            SetBusy(False, If(_saved, "Kampaniya qaralama kimi yadda saxlanıldı. İstəsəniz indi yayımlaya bilərsiniz.", String.Empty))
        End Try
    End Sub

    ''' <summary>
    ''' Needs a saved model with a positive Id. It makes two background calls with a user
    ''' confirmation between them: fetch the clash review, show it in TesdiqEt, then publish. A
    ''' failed review returns early, but its Finally still clears the busy state.
    ''' </summary>
    Private Async Sub PublishClick(sender As Object, e As EventArgs)
        If _busy OrElse _model Is Nothing OrElse _model.Id <= 0 Then Return
        Dim review As SatisKampaniyaYayinYoxlamasi
        Try
            SetBusy(True, "Kampaniya toqquşmaları yoxlanılır...")
            review = Await Task.Run(Function() _service.GetPublishReview(_model.Id))
        Catch ex As Exception
            ShowError(ex.Message)
            Return
        Finally
            SetBusy(False, If(_saved, "Kampaniya yadda saxlanılıb.", String.Empty))
        End Try

        ' If the user declines, nothing is published and the form stays open with Publish still
        ' available.
        If Not SatisKampaniyaYayinlamaDialogu.TesdiqEt(Me, review) Then Return

        Try
            SetBusy(True, "Kampaniya yayımlanır...")
            _model = Await Task.Run(Function() _service.Publish(_model.Id, _currentUserId))
            XtraMessageBox.Show(Me, "Kampaniya uğurla yayımlandı.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As SatisKampaniyaMehsulToqqusmasiException
            ShowRuleError(ex.Message, "Kampaniya yayımlanmadı")
        Catch ex As SatisKampaniyaValidationException
            ShowRuleError(ex.Message, "Kampaniya yayımlanmadı")
        Catch ex As Exception
            ShowError(ex.Message)
        Finally
            SetBusy(False, If(_saved, "Kampaniya yadda saxlanılıb.", String.Empty))
        End Try
    End Sub

    ''' <summary>
    ''' The single place where busy state changes. Only Enabled is touched, never Visible. Back
    ''' keeps ShowPage's rule of staying disabled on the first page.
    ''' </summary>
    Private Sub SetBusy(isBusy As Boolean, message As String)
        _busy = isBusy
        Me.UseWaitCursor = isBusy
        _backButton.Enabled = Not isBusy AndAlso _pageIndex > 0
        _nextButton.Enabled = Not isBusy
        _saveButton.Enabled = Not isBusy
        _publishButton.Enabled = Not isBusy
        _cancelButton.Enabled = Not isBusy
        _busyLabel.Text = message
    End Sub

    Private Sub ShowError(message As String)
        XtraMessageBox.Show(Me, message, "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' Warning icon plus a fixed retry sentence; ShowError shows the raw message with an error icon
    ''' and no extra text.
    ''' </summary>
    Private Sub ShowRuleError(message As String, Optional title As String = "Kampaniya saxlanmadı")
        XtraMessageBox.Show(Me, message & Environment.NewLine & Environment.NewLine & "Məlumatı düzəltdikdən sonra yenidən cəhd edin.", title, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ''' <summary>
    ''' Loads the campaign after the window is visible, so it appears with a wait cursor. New
    ''' campaigns skip this. The form may be closed while GetById runs, so it is checked before
    ''' touching controls. An Aktiv campaign is refused with a thrown exception, which the general
    ''' handler shows before closing the window with Cancel.
    ''' </summary>
    Protected Overrides Async Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        If _campaignId <= 0 Then Return
        Dim model As SatisKampaniyaModel
        Try
            SetBusy(True, "Kampaniya məlumatları yüklənir...")
            model = Await Task.Run(Function() _service.GetById(_campaignId))
            If Me.IsDisposed OrElse Me.Disposing Then Return
            If model.Veziyyet = SatisKampaniyaVeziyyeti.Aktiv Then Throw New SatisKampaniyaException("Aktiv kampaniyanı dəyişmək üçün əvvəlcə dayandırın.")
            _model = model
            Await ApplyModelToControlsAsync(model)
        Catch ex As SatisKampaniyaValidationException
            ShowRuleError(ex.Message, "Kampaniya saxlanmadı")
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            ShowError(ex.Message)
            Me.DialogResult = DialogResult.Cancel
            Me.Close()
        Finally
            ' Finally runs even after Close, so the busy state is reset only while the form still
            ' exists.
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then SetBusy(False, String.Empty)
        End Try
    End Sub

    ''' <summary>
    ''' The order matters. The discount type is set before the value, so DiscountTypeChanged has
    ''' already set Maximum when ClampValue reads it. The check boxes are set before their values;
    ''' their handlers switch Enabled. Keys are cached before loading so LoadOptions pre-checks
    ''' them. Targets are loaded after _initializing is cleared because TargetTypeChanged skipped
    ''' loading.
    ''' </summary>
    Private Async Function ApplyModelToControlsAsync(model As SatisKampaniyaModel) As Task
        _initializing = True
        Try
            _nameText.Text = model.Ad
            _descriptionText.Text = model.Aciqlama
            SelectComboValue(_targetTypeCombo, CByte(model.HedefNovu))
            SelectComboValue(_discountTypeCombo, CByte(model.EndirimNovu))
            _discountValue.Value = ClampValue(_discountValue, model.EndirimDeyeri)
            _minimumQuantityCheck.Checked = model.MinimumMiqdar.HasValue
            If model.MinimumMiqdar.HasValue Then _minimumQuantity.Value = ClampValue(_minimumQuantity, model.MinimumMiqdar.Value)
            _minimumBasketCheck.Checked = model.MinimumSebetMeblegi.HasValue
            If model.MinimumSebetMeblegi.HasValue Then _minimumBasket.Value = ClampValue(_minimumBasket, model.MinimumSebetMeblegi.Value)
            _productLimitModeCombo.SelectedIndex = If(model.MehsulUzreMiqdarLimiti.HasValue, 1, 0)
            If model.MehsulUzreMiqdarLimiti.HasValue Then _productQuantityLimit.Value = ClampValue(_productQuantityLimit, model.MehsulUzreMiqdarLimiti.Value)
            ApplyProductLimitMode()
            _startDateTime.Value = model.BaslamaVaxti
            _endDateTime.Value = model.BitmeVaxti
            For Each pair In _dayChecks
                ' A day is ticked only when its own bit is set: with Senbe Or Bazar stored, only
                ' those two boxes end up checked.
                pair.Value.Checked = (model.HefteninGunleri And pair.Key) = pair.Key
            Next
            ' All-hours is on only when both times are absent. If only one time is stored,
            ' all-hours is off and the missing picker keeps whatever it held before.
            _allHoursCheck.Checked = Not model.GunBaslamaSaati.HasValue AndAlso Not model.GunBitmeSaati.HasValue
            ' The pickers hold a DateTime, so the stored time of day is added to today's date;
            ' only TimeOfDay is read back.
            If model.GunBaslamaSaati.HasValue Then _dailyStart.Value = Date.Today.Add(model.GunBaslamaSaati.Value)
            If model.GunBitmeSaati.HasValue Then _dailyEnd.Value = Date.Today.Add(model.GunBitmeSaati.Value)
            _lastTargetType = model.HedefNovu
            _targetSelectionCache(model.HedefNovu) = New List(Of String)(model.HedefAcarlar)
            ApplyTargetMode(model.HedefNovu)
            ApplyAllHoursMode()
        Finally
            _initializing = False
        End Try
        If model.HedefNovu <> SatisKampaniyaHedefNovu.ButunMehsullar Then
            Await LoadTargetsAsync(model.HedefNovu)
        End If
        RefreshGuidance()
    End Function

    ''' <summary>
    ''' Before switching, the current keys are stored under the previous type. Check 3 groups,
    ''' switch to products, switch back, and the same 3 groups come back checked. As an Async Sub,
    ''' RefreshGuidance waits for the load; for all products it runs at once.
    ''' </summary>
    Private Async Sub TargetTypeChanged(sender As Object, e As EventArgs)
        If _targetTypeCombo.SelectedItem Is Nothing Then Return
        If Not _initializing AndAlso _loadedTargetType.HasValue AndAlso _loadedTargetType.Value = _lastTargetType Then _targetSelectionCache(_lastTargetType) = _targetSelector.SelectedKeys
        Dim targetType = CurrentTargetType()
        _lastTargetType = targetType
        ApplyTargetMode(targetType)
        If Not _initializing AndAlso targetType <> SatisKampaniyaHedefNovu.ButunMehsullar Then Await LoadTargetsAsync(targetType)
        RefreshGuidance()
    End Sub

    ''' <summary>
    ''' Each call stamps a new version. If the user picks type A (version 1) and then B (version 2),
    ''' and A's options arrive last, 1 ≠ 2 so they are dropped. Results are also dropped when the
    ''' form is gone or the combo now shows another type. Cached keys pre-check options; with no
    ''' cache entry nothing is checked.
    ''' </summary>
    Private Async Function LoadTargetsAsync(targetType As SatisKampaniyaHedefNovu) As Task
        Dim version As Integer
        _targetLoadVersion += 1
        version = _targetLoadVersion
        Try
            _targetSelector.SetLoading(True)
            _busyLabel.Text = "Hədəf siyahısı yüklənir..."
            Dim options = Await Task.Run(Function() _service.GetTargetOptions(targetType))
            If Me.IsDisposed OrElse Me.Disposing OrElse version <> _targetLoadVersion OrElse targetType <> CurrentTargetType() Then Return
            Dim selected As List(Of String) = Nothing
            If Not _targetSelectionCache.TryGetValue(targetType, selected) Then selected = New List(Of String)()
            _targetSelector.LoadOptions(options, selected)
            _loadedTargetType = targetType
        Catch ex As Exception
            ' Only the newest load reports errors, so a failure from a load the user already moved
            ' past stays silent.
            If version = _targetLoadVersion AndAlso Not Me.IsDisposed AndAlso Not Me.Disposing Then ShowError(ex.Message)
        Finally
            ' Only the newest load clears the loading state. The busy label is left alone while a
            ' SetBusy operation is still running.
            If version = _targetLoadVersion AndAlso Not Me.IsDisposed AndAlso Not Me.Disposing Then
                _targetSelector.SetLoading(False)
                If Not _busy Then _busyLabel.Text = String.Empty
            End If
        End Try
    End Function

End Class
