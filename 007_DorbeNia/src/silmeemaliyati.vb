Imports System.Drawing
Imports System.Globalization
Imports System.Threading.Tasks

Public Class silmeemaliyati
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Data service for stored scripts; it lists, reads, saves, renames, deletes, rates and
    ''' executes scripts and also supplies the database name shown in the header badge and in
    ''' confirmations.
    ''' </summary>
    Private ReadOnly _service As New SqlTaskScriptService()
    ''' <summary>
    ''' Service behind the bulk tab: it supplies the lookup lists, computes previews and applies
    ''' changes, always from a ProductBulkPriceRequest built from the current control values.
    ''' </summary>
    Private ReadOnly _bulkPriceService As New ProductBulkPriceService()
    ''' <summary>
    ''' In-memory copy of the script list; PopulateScriptList rebuilds the grid from it, and each
    ''' grid row's Tag points at one of these objects.
    ''' </summary>
    Private ReadOnly _scripts As New List(Of SqlTaskScriptInfo)()

    Private _scriptList As DataGridView
    Private _resultGrid As DataGridView
    Private _resultSelector As ComboBox
    Private _messages As RichTextBox
    Private _statusLabel As Label
    Private _scriptCountLabel As Label
    Private _databaseBadge As Label
    Private _runButton As Button
    Private _openButton As Button
    Private _renameButton As Button
    Private _deleteButton As Button
    Private _newButton As Button
    Private _resultTabs As TabControl
    Private _workspaceTabs As TabControl
    Private _bulkOperation As ComboBox
    Private _bulkValue As NumericUpDown
    Private _bulkValueCaption As Label
    Private _bulkSecondaryValue As NumericUpDown
    Private _bulkSecondaryValueCaption As Label
    ''' <summary>
    ''' Column style of the secondary value column; it is kept so UpdateBulkOperationHelp can widen
    ''' it to 13 percent or collapse it to 0 when the chosen operation has no second value.
    ''' </summary>
    Private _bulkSecondaryColumnStyle As ColumnStyle
    Private _bulkGroup As ComboBox
    Private _bulkCategory As ComboBox
    Private _bulkUnit As ComboBox
    Private _bulkActiveOnly As CheckBox
    Private _bulkDescription As Label
    Private _bulkPreviewButton As Button
    Private _bulkApplyButton As Button
    Private _bulkPreviewGrid As DataGridView
    Private _bulkStatusLabel As Label
    Private _bulkMatchedValue As Label
    Private _bulkCurrentAverageValue As Label
    Private _bulkNewAverageValue As Label
    Private _bulkDifferenceValue As Label
    Private _bulkCurrentCaption As Label
    Private _bulkNewCaption As Label
    Private _bulkDifferenceCaption As Label
    Private _bulkWarningLabel As Label
    ''' <summary>
    ''' Last successful preview; Apply is accepted only while this is set. Any input change, failed
    ''' preview or finished apply sets it back to Nothing, so a non-null preview always matches the
    ''' current control values.
    ''' </summary>
    Private _bulkPreview As ProductBulkPricePreview
    ''' <summary>
    ''' Operation whose default editor ranges were last applied; comparing against it lets filter
    ''' changes keep the typed value while a change of operation resets the editors.
    ''' </summary>
    Private _configuredBulkOperation As ProductBulkPriceOperation?
    ''' <summary>
    ''' While True, BulkInputChanged ignores events, so programmatic changes to data sources,
    ''' selections and editor values do not invalidate the preview or overwrite the status text.
    ''' </summary>
    Private _loadingBulkControls As Boolean
    ''' <summary>
    ''' Guards the bulk preview and apply handlers against re-entry, because F5 can call
    ''' BulkPreview_Click even while an earlier await is still running.
    ''' </summary>
    Private _isBulkBusy As Boolean
    ''' <summary>
    ''' Script tracked from the grid selection; rename and refresh use its Id to keep the same row
    ''' selected after the list is reloaded.
    ''' </summary>
    Private _currentScript As SqlTaskScriptInfo
    ''' <summary>
    ''' Result of the last successful run; the result selector reads its tables when the user
    ''' switches between multiple result sets.
    ''' </summary>
    Private _lastResult As SqlTaskExecutionResult
    ''' <summary>
    ''' Set by SetBusy for the length of a script run, so a second F5 or click on Run returns at
    ''' once instead of starting another execution.
    ''' </summary>
    Private _isExecuting As Boolean

    Private Shared ReadOnly PageBackground As Color = Color.FromArgb(244, 247, 252)
    Private Shared ReadOnly CardBackground As Color = Color.White
    Private Shared ReadOnly PrimaryBlue As Color = Color.FromArgb(38, 103, 230)
    Private Shared ReadOnly DarkText As Color = Color.FromArgb(25, 39, 65)
    Private Shared ReadOnly MutedText As Color = Color.FromArgb(95, 111, 139)
    Private Shared ReadOnly SuccessGreen As Color = Color.FromArgb(12, 148, 98)
    Private Shared ReadOnly WarningOrange As Color = Color.FromArgb(224, 126, 24)
    ''' <summary>
    ''' Fixed culture for counts and amounts on the bulk tab, so their separators do not depend on
    ''' the Windows regional settings of the machine.
    ''' </summary>
    Private Shared ReadOnly AzerbaijaniCulture As New CultureInfo("az-Latn-AZ")
    ''' <summary>
    ''' Shared fonts for the execution message box; SetExecutionMessage and ClearResults switch
    ''' between these two instances instead of creating a new font on every run.
    ''' </summary>
    Private Shared ReadOnly ExecutionMessageFont As New Font("Segoe UI Semibold", 10.5!, FontStyle.Bold)
    Private Shared ReadOnly ExecutionDefaultFont As New Font("Segoe UI", 9.5!, FontStyle.Regular)

    ''' <summary>
    ''' Order matters: the layout must exist before LoadBulkLookups fills the combo boxes and before
    ''' ReloadScripts fills the script grid, since both write straight into those controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        BuildModernInterface()
        LoadBulkLookups()
        ReloadScripts()
    End Sub

    ''' <summary>
    ''' Builds the whole visible layout in code; the designer controls created by
    ''' InitializeComponent are removed by Controls.Clear, so only the header and tabbed workspace
    ''' built here remain on the form. SuspendLayout and ResumeLayout(True) keep the many property
    ''' changes from laying out the form repeatedly.
    ''' </summary>
    Private Sub BuildModernInterface()
        SuspendLayout()
        Controls.Clear()

        BackColor = PageBackground
        Font = New Font("Segoe UI", 9.0!, FontStyle.Regular)
        Text = "Toplu əməliyyatlar və SQL tapşırıqları"
        MinimumSize = New Size(960, 640)
        KeyPreview = True

        Dim header = BuildHeader()
        Dim workspace = BuildWorkspace()

        ' The Fill workspace is added before the Top header because docking is resolved from the
        ' last-added control backwards; the header takes the top strip first and the workspace
        ' fills what remains.
        Controls.Add(workspace)
        Controls.Add(header)
        ResumeLayout(True)
    End Sub

    Private Function BuildHeader() As Control
        Dim headerPanel As Panel = New Panel() With {.Dock = DockStyle.Top, .Height = 86, .BackColor = CardBackground, .Padding = New Padding(24, 14, 24, 10)}

        Dim title As New Label() With {
            .AutoSize = True,
            .Text = "Toplu əməliyyatlar və SQL tapşırıqları",
            .Font = New Font("Segoe UI Semibold", 17.0!, FontStyle.Bold),
            .ForeColor = DarkText,
            .Location = New Point(24, 12)
        }

        Dim subtitle As New Label() With {
            .AutoSize = True,
            .Text = "Qiymətləri SQL yazmadan təhlükəsiz dəyişin və ya saxlanmış SQL tapşırıqlarını idarə edin.",
            .Font = New Font("Segoe UI", 9.5!),
            .ForeColor = MutedText,
            .Location = New Point(27, 49)
        }

        ' Badge text comes from the service once, at construction; it is not refreshed later while
        ' the form is open.
        _databaseBadge = New Label() With {
            .AutoSize = False,
            .Width = 230,
            .Height = 32,
            .Anchor = AnchorStyles.Top Or AnchorStyles.Right,
            .Location = New Point(Math.Max(620, ClientSize.Width - 255), 23),
            .BackColor = Color.FromArgb(232, 243, 255),
            .ForeColor = PrimaryBlue,
            .Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleCenter,
            .Text = "BAZA  •  " + _service.GetDatabaseDisplayName()}

        ' Keeps the badge 24 pixels from the right edge but never left of x = 620, so it cannot
        ' cover the title; a 1200-pixel-wide header puts it at 1200 - 230 - 24 = 946.
        AddHandler headerPanel.Resize, Sub() _databaseBadge.Left = Math.Max(620, headerPanel.ClientSize.Width - _databaseBadge.Width - 24)
        headerPanel.Controls.Add(title)
        headerPanel.Controls.Add(subtitle)
        headerPanel.Controls.Add(_databaseBadge)

        Return headerPanel
    End Function

    ''' <summary>
    ''' Wraps both tab pages in one TabControl; ProcessCmdKey reads its SelectedIndex, with 0 as the
    ''' script tab and 1 as the bulk tab, so the order in which the pages are added here matters.
    ''' </summary>
    Private Function BuildWorkspace() As Control
        Dim host As New Panel() With {.Dock = DockStyle.Fill, .Padding = New Padding(18, 6, 18, 18), .BackColor = PageBackground}

        _workspaceTabs = New TabControl() With {
            .Dock = DockStyle.Fill,
            .Font = New Font("Segoe UI Semibold", 10.0!, FontStyle.Bold),
            .Padding = New Point(20, 8)}

        Dim scriptTab As New TabPage("SQL skriptləri") With {.BackColor = PageBackground, .Padding = New Padding(0)}
        Dim bulkTab As New TabPage("Toplu qiymət əməliyyatı") With {.BackColor = PageBackground, .Padding = New Padding(0)}

        ConfigureScriptPanel(scriptTab)
        ConfigureBulkPricePanel(bulkTab)

        _workspaceTabs.TabPages.Add(scriptTab)
        _workspaceTabs.TabPages.Add(bulkTab)
        _workspaceTabs.SelectedIndex = 0
        host.Controls.Add(_workspaceTabs)

        Return host
    End Function

    ''' <summary>
    ''' Builds the bulk tab in five rows: title card, filter and value controls, four summary cards,
    ''' the preview grid and a status strip. Only the grid row is percent-sized, so it alone grows
    ''' with the window.
    ''' </summary>
    Private Sub ConfigureBulkPricePanel(panel As TabPage)
        panel.BackColor = PageBackground
        panel.Padding = New Padding(8)

        Dim layout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 5,
            .BackColor = PageBackground,
            .Padding = New Padding(0)}
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 58.0))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 185.0))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 92.0))
        layout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0))
        layout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0))

        Dim headerCard As New Panel() With {.Dock = DockStyle.Fill, .BackColor = CardBackground, .Padding = New Padding(18, 8, 18, 5)}
        Dim title As New Label() With {
            .AutoSize = True,
            .Text = "Məhsullarda toplu əməliyyat",
            .Font = New Font("Segoe UI Semibold", 14.0!, FontStyle.Bold),
            .ForeColor = DarkText,
            .Location = New Point(18, 5)}
        Dim subtitle As New Label() With {
            .AutoSize = True,
            .Text = "Seçin, önizləyin və tətbiq edin. SQL yazmağa ehtiyac yoxdur.",
            .Font = New Font("Segoe UI", 9.0!),
            .ForeColor = MutedText,
            .Location = New Point(20, 34)}
        headerCard.Controls.Add(title)
        headerCard.Controls.Add(subtitle)

        Dim controlsCard As New Panel() With {.Dock = DockStyle.Fill, .BackColor = CardBackground, .Padding = New Padding(18, 12, 18, 10), .Margin = New Padding(0, 8, 0, 8)}
        ' Six columns hold the operation, value, optional second value, group, category and unit.
        ' With the second column shown the percentages add up to 24 + 13 + 13 + 17 + 17 + 16 =
        ' 100; with it hidden they add up to 87 and still share the width in proportion.
        Dim controlsLayout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 6, .RowCount = 4, .BackColor = CardBackground}
        controlsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 24.0))
        controlsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 13.0))
        ' Starts at zero width because the secondary value editor and its caption begin hidden;
        ' UpdateBulkOperationHelp changes this width together with their visibility.
        _bulkSecondaryColumnStyle = New ColumnStyle(SizeType.Percent, 0.0)
        controlsLayout.ColumnStyles.Add(_bulkSecondaryColumnStyle)
        controlsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 17.0))
        controlsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 17.0))
        controlsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.0))
        controlsLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0))
        controlsLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 38.0))
        controlsLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 42.0))
        controlsLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 48.0))

        controlsLayout.Controls.Add(CreateBulkFieldLabel("Əməliyyat"), 0, 0)
        _bulkValueCaption = CreateBulkFieldLabel("Dəyər")
        controlsLayout.Controls.Add(_bulkValueCaption, 1, 0)
        _bulkSecondaryValueCaption = CreateBulkFieldLabel("İkinci dəyər")
        controlsLayout.Controls.Add(_bulkSecondaryValueCaption, 2, 0)
        controlsLayout.Controls.Add(CreateBulkFieldLabel("Qrup"), 3, 0)
        controlsLayout.Controls.Add(CreateBulkFieldLabel("Kateqoriya"), 4, 0)
        controlsLayout.Controls.Add(CreateBulkFieldLabel("Ölçü vahidi"), 5, 0)

        _bulkOperation = CreateBulkComboBox()
        ' Default ranges for price operations; ConfigureBulkValueEditors restores exactly these
        ' values in its Case Else branch whenever a non-VAT operation is chosen.
        _bulkValue = New NumericUpDown() With {
            .Dock = DockStyle.Fill,
            .DecimalPlaces = 2,
            .Minimum = 0D,
            .Maximum = 1000000D,
            .Increment = 0.5D,
            .Value = 10D,
            .ThousandsSeparator = True,
            .Font = New Font("Segoe UI Semibold", 10.0!, FontStyle.Bold),
            .TextAlign = HorizontalAlignment.Right,
            .Margin = New Padding(3, 1, 8, 3)}
        _bulkSecondaryValue = New NumericUpDown() With {
            .Dock = DockStyle.Fill,
            .DecimalPlaces = 0,
            .Minimum = 0D,
            .Maximum = 100D,
            .Increment = 1D,
            .Value = 6D,
            .ThousandsSeparator = False,
            .Font = New Font("Segoe UI Semibold", 10.0!, FontStyle.Bold),
            .TextAlign = HorizontalAlignment.Right,
            .Margin = New Padding(3, 1, 8, 3),
            .Visible = False}
        _bulkSecondaryValueCaption.Visible = False
        _bulkGroup = CreateBulkComboBox()
        _bulkCategory = CreateBulkComboBox()
        _bulkUnit = CreateBulkComboBox()

        controlsLayout.Controls.Add(_bulkOperation, 0, 1)
        controlsLayout.Controls.Add(_bulkValue, 1, 1)
        controlsLayout.Controls.Add(_bulkSecondaryValue, 2, 1)
        controlsLayout.Controls.Add(_bulkGroup, 3, 1)
        controlsLayout.Controls.Add(_bulkCategory, 4, 1)
        controlsLayout.Controls.Add(_bulkUnit, 5, 1)

        _bulkDescription = New Label() With {
            .Dock = DockStyle.Fill,
            .ForeColor = MutedText,
            .Font = New Font("Segoe UI", 9.0!),
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(3, 0, 4, 0)}
        ' Description spans columns 0 to 4, which leaves column 5 of the same row free for the
        ' active-only checkbox.
        controlsLayout.SetColumnSpan(_bulkDescription, 5)
        controlsLayout.Controls.Add(_bulkDescription, 0, 2)
        _bulkActiveOnly = New CheckBox() With {
            .Dock = DockStyle.Fill,
            .Text = "Yalnız aktiv məhsullar",
            .Checked = True,
            .ForeColor = DarkText,
            .Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .Margin = New Padding(8, 4, 0, 4)}
        controlsLayout.Controls.Add(_bulkActiveOnly, 5, 2)

        ' Right-to-left flow: the Apply button, added first, sits at the far right and Preview
        ' appears to its left. Apply starts disabled until a usable preview exists.
        Dim buttonRow As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.RightToLeft, .WrapContents = False, .Padding = New Padding(0, 5, 0, 0), .BackColor = CardBackground}
        _bulkApplyButton = CreateButton("Dəyişiklikləri tətbiq et", SuccessGreen, Color.White, 195)
        _bulkApplyButton.Enabled = False
        _bulkPreviewButton = CreateButton("Önizlə", PrimaryBlue, Color.White, 120)
        AddHandler _bulkPreviewButton.Click, AddressOf BulkPreview_Click
        AddHandler _bulkApplyButton.Click, AddressOf BulkApply_Click
        buttonRow.Controls.Add(_bulkApplyButton)
        buttonRow.Controls.Add(_bulkPreviewButton)
        controlsLayout.SetColumnSpan(buttonRow, 6)
        controlsLayout.Controls.Add(buttonRow, 0, 3)
        controlsCard.Controls.Add(controlsLayout)

        Dim summaryLayout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 4, .RowCount = 1, .BackColor = PageBackground, .Padding = New Padding(0, 0, 0, 8)}
        For index = 0 To 3
            summaryLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 25.0))
        Next
        summaryLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0))
        ' Value labels and three caption labels are kept in fields so PresentBulkPreview can write
        ' numbers and UpdateBulkSummaryCaptions can rename the captions per operation; the first
        ' card's caption never changes.
        _bulkMatchedValue = New Label()
        _bulkCurrentAverageValue = New Label()
        _bulkNewAverageValue = New Label()
        _bulkDifferenceValue = New Label()
        _bulkCurrentCaption = New Label()
        _bulkNewCaption = New Label()
        _bulkDifferenceCaption = New Label()
        summaryLayout.Controls.Add(CreateBulkSummaryCard("Dəyişəcək məhsul", _bulkMatchedValue, PrimaryBlue), 0, 0)
        summaryLayout.Controls.Add(CreateBulkSummaryCard("İndiki orta satış", _bulkCurrentAverageValue, Color.FromArgb(81, 94, 117), _bulkCurrentCaption), 1, 0)
        summaryLayout.Controls.Add(CreateBulkSummaryCard("Yeni orta satış", _bulkNewAverageValue, SuccessGreen, _bulkNewCaption), 2, 0)
        summaryLayout.Controls.Add(CreateBulkSummaryCard("Ümumi qiymət fərqi", _bulkDifferenceValue, WarningOrange, _bulkDifferenceCaption), 3, 0)

        Dim gridCard As New Panel() With {.Dock = DockStyle.Fill, .BackColor = CardBackground, .Padding = New Padding(12, 8, 12, 8)}
        _bulkWarningLabel = New Label() With {
            .Dock = DockStyle.Top,
            .Height = 30,
            .Text = "Önizləmə hazırlanmayıb",
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold),
            .ForeColor = MutedText}
        _bulkPreviewGrid = New DataGridView() With {
            .Dock = DockStyle.Fill,
            .ReadOnly = True,
            .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False,
            .AllowUserToOrderColumns = True,
            .AllowUserToResizeRows = False,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill,
            .BackgroundColor = Color.White,
            .BorderStyle = BorderStyle.None,
            .RowHeadersVisible = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .MultiSelect = False,
            .Font = New Font("Segoe UI", 9.5!),
            .GridColor = Color.FromArgb(231, 236, 245),
            .EnableHeadersVisualStyles = False}
        _bulkPreviewGrid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(238, 243, 251)
        _bulkPreviewGrid.ColumnHeadersDefaultCellStyle.ForeColor = DarkText
        _bulkPreviewGrid.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold)
        _bulkPreviewGrid.RowsDefaultCellStyle.SelectionBackColor = Color.FromArgb(220, 234, 255)
        _bulkPreviewGrid.RowsDefaultCellStyle.SelectionForeColor = DarkText
        ' Grid (Fill) is added before the warning label (Top) so that docking gives the label the
        ' top strip and the grid the rest of the card.
        gridCard.Controls.Add(_bulkPreviewGrid)
        gridCard.Controls.Add(_bulkWarningLabel)

        _bulkStatusLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(246, 249, 253),
            .ForeColor = MutedText,
            .Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(12, 0, 0, 0),
            .Text = "Filtrləri seçib 'Önizlə' düyməsini basın."}

        layout.Controls.Add(headerCard, 0, 0)
        layout.Controls.Add(controlsCard, 0, 1)
        layout.Controls.Add(summaryLayout, 0, 2)
        layout.Controls.Add(gridCard, 0, 3)
        layout.Controls.Add(_bulkStatusLabel, 0, 4)
        panel.Controls.Add(layout)
        ' Handlers are attached only after every control exists, so BulkInputChanged never runs
        ' while a field it touches is still Nothing.
        AddHandler _bulkOperation.SelectedIndexChanged, AddressOf BulkInputChanged
        AddHandler _bulkValue.ValueChanged, AddressOf BulkInputChanged
        AddHandler _bulkSecondaryValue.ValueChanged, AddressOf BulkInputChanged
        AddHandler _bulkGroup.SelectedIndexChanged, AddressOf BulkInputChanged
        AddHandler _bulkCategory.SelectedIndexChanged, AddressOf BulkInputChanged
        AddHandler _bulkUnit.SelectedIndexChanged, AddressOf BulkInputChanged
        AddHandler _bulkActiveOnly.CheckedChanged, AddressOf BulkInputChanged
        ResetBulkSummary()
    End Sub

    Private Shared Function CreateBulkFieldLabel(text As String) As Label
        Return New Label() With {
            .Dock = DockStyle.Fill,
            .Text = text,
            .Font = New Font("Segoe UI Semibold", 8.7!, FontStyle.Bold),
            .ForeColor = MutedText,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Padding = New Padding(3, 0, 0, 0)}
    End Function

    Private Shared Function CreateBulkComboBox() As ComboBox
        Return New ComboBox() With {
            .Dock = DockStyle.Fill,
            .DropDownStyle = ComboBoxStyle.DropDownList,
            .FlatStyle = FlatStyle.Flat,
            .Font = New Font("Segoe UI", 9.5!),
            .Margin = New Padding(3, 1, 8, 3)}
    End Function

    ''' <summary>
    ''' Builds one summary card. Controls are added in Fill, Top, Left order so that docking places
    ''' the accent bar on the left edge first, the caption across the top, and the value label in
    ''' the space left over. The caller may pass its own caption label so it can rename it later.
    ''' </summary>
    Private Shared Function CreateBulkSummaryCard(caption As String, valueLabel As Label, accentColor As Color, Optional captionLabel As Label = Nothing) As Control
        Dim card As New Panel() With {.Dock = DockStyle.Fill, .BackColor = CardBackground, .Padding = New Padding(16, 10, 12, 8), .Margin = New Padding(0, 0, 8, 0)}
        Dim accent As New Panel() With {.Dock = DockStyle.Left, .Width = 4, .BackColor = accentColor}
        If captionLabel Is Nothing Then captionLabel = New Label()
        captionLabel.Dock = DockStyle.Top
        captionLabel.Height = 23
        captionLabel.Text = caption
        captionLabel.ForeColor = MutedText
        captionLabel.Font = New Font("Segoe UI Semibold", 8.7!, FontStyle.Bold)
        captionLabel.TextAlign = ContentAlignment.MiddleLeft
        valueLabel.Dock = DockStyle.Fill
        valueLabel.Text = "—"
        valueLabel.ForeColor = DarkText
        valueLabel.Font = New Font("Segoe UI Semibold", 15.0!, FontStyle.Bold)
        valueLabel.TextAlign = ContentAlignment.MiddleLeft
        card.Controls.Add(valueLabel)
        card.Controls.Add(captionLabel)
        card.Controls.Add(accent)
        Return card
    End Function

    ''' <summary>
    ''' Fills the operation and filter combo boxes from the service and selects the first entry of
    ''' each. Any exception, including setting SelectedIndex on a list the service returned empty,
    ''' disables both bulk buttons and shows the error, while the script tab keeps working.
    ''' </summary>
    Private Sub LoadBulkLookups()
        ' Returns early if the bulk controls were never built.
        If _bulkOperation Is Nothing Then Return

        ' The loading flag is set for the whole fill, so each DataSource and SelectedIndex change
        ' is not treated as a user edit that resets the preview.
        _loadingBulkControls = True
        Try
            _bulkOperation.DataSource = _bulkPriceService.GetOperationOptions()
            _bulkGroup.DataSource = _bulkPriceService.GetGroups()
            _bulkCategory.DataSource = _bulkPriceService.GetCategories()
            _bulkUnit.DataSource = _bulkPriceService.GetUnits()
            _bulkOperation.SelectedIndex = 0
            _bulkGroup.SelectedIndex = 0
            _bulkCategory.SelectedIndex = 0
            _bulkUnit.SelectedIndex = 0
            ' Runs while the loading flag is still True, so the editor defaults it sets raise no
            ' invalidation.
            UpdateBulkOperationHelp()
            SetBulkStatus("Filtrləri seçib 'Önizlə' düyməsini basın.", MutedText)
        Catch lookupError As Exception
            _bulkPreviewButton.Enabled = False
            _bulkApplyButton.Enabled = False
            SetBulkStatus("Seçim siyahıları yüklənmədi: " + lookupError.Message, Color.Firebrick)
            _bulkWarningLabel.Text = "Məlumat bazası ilə əlaqəni yoxlayın. SQL skriptləri bölməsi ayrıca işləməyə davam edir."
            _bulkWarningLabel.ForeColor = Color.Firebrick
        Finally
            ' Cleared in Finally so later user edits are handled again even when loading failed.
            _loadingBulkControls = False
        End Try
    End Sub

    ''' <summary>
    ''' Shared handler for every bulk input: it refreshes captions and help for the chosen
    ''' operation, then discards any preview, because the old numbers no longer describe the request
    ''' that Apply would send.
    ''' </summary>
    Private Sub BulkInputChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _loadingBulkControls Then Return
        UpdateBulkOperationHelp()
        InvalidateBulkPreview()
    End Sub

    ''' <summary>
    ''' Matches the captions, the secondary editor and the value ranges to the selected operation.
    ''' Edits made here are wrapped in the loading flag so their ValueChanged events do not loop
    ''' back into BulkInputChanged.
    ''' </summary>
    Private Sub UpdateBulkOperationHelp()
        Dim selected = TryCast(_bulkOperation.SelectedItem, ProductBulkPriceOperationOption)
        If selected Is Nothing Then Return

        ' Restores the earlier flag value instead of False, because LoadBulkLookups calls this
        ' method while its own loading flag must stay True.
        Dim previousLoadingState = _loadingBulkControls
        _loadingBulkControls = True
        Try
            _bulkSecondaryValueCaption.Text = selected.SecondaryValueCaption
            _bulkSecondaryValueCaption.Visible = selected.UsesSecondaryValue
            _bulkSecondaryValue.Visible = selected.UsesSecondaryValue
            _bulkSecondaryColumnStyle.Width = If(selected.UsesSecondaryValue, 13.0F, 0.0F)

            ' Editor defaults are reset only when the operation actually changes; changing a
            ' filter or typing a new value keeps what the user entered.
            If _configuredBulkOperation Is Nothing OrElse _configuredBulkOperation.Value <> selected.Operation Then
                ConfigureBulkValueEditors(selected.Operation)
                _configuredBulkOperation = selected.Operation
            End If
        Finally
            _loadingBulkControls = previousLoadingState
        End Try

        _bulkValueCaption.Text = selected.ValueCaption
        _bulkDescription.Text = selected.Description
        UpdateBulkSummaryCaptions(selected.Operation)
    End Sub

    ''' <summary>
    ''' Sets range, precision and default value for the chosen operation. Minimum is reset first,
    ''' and lowering Maximum pulls a larger current value down before Value is assigned. For
    ''' example, 500 entered for a price operation drops to 100 when SetVatRate is chosen, then
    ''' becomes 6 with no decimals.
    ''' </summary>
    Private Sub ConfigureBulkValueEditors(operation As ProductBulkPriceOperation)
        _bulkValue.Minimum = 0D
        _bulkSecondaryValue.Minimum = 0D
        Select Case operation
            Case ProductBulkPriceOperation.SetVatValue
                _bulkValue.DecimalPlaces = 2
                _bulkValue.Maximum = 100D
                _bulkValue.Increment = 1D
                _bulkValue.Value = 18D
            Case ProductBulkPriceOperation.SetVatRate
                _bulkValue.DecimalPlaces = 0
                _bulkValue.Maximum = 100D
                _bulkValue.Increment = 1D
                _bulkValue.Value = 6D
            Case ProductBulkPriceOperation.SetVatAndRate
                _bulkValue.DecimalPlaces = 2
                _bulkValue.Maximum = 100D
                _bulkValue.Increment = 1D
                _bulkValue.Value = 2D
                _bulkSecondaryValue.DecimalPlaces = 0
                _bulkSecondaryValue.Maximum = 100D
                _bulkSecondaryValue.Increment = 1D
                _bulkSecondaryValue.Value = 6D
            Case Else
                _bulkValue.DecimalPlaces = 2
                _bulkValue.Maximum = 1000000D
                _bulkValue.Increment = 0.5D
                _bulkValue.Value = 10D
        End Select
    End Sub

    ''' <summary>
    ''' Renames the three changeable summary captions so the cards describe VAT values, rates or
    ''' both instead of average sale price; the Nothing check covers calls made before the cards
    ''' exist.
    ''' </summary>
    Private Sub UpdateBulkSummaryCaptions(operation As ProductBulkPriceOperation)
        If _bulkCurrentCaption Is Nothing Then Return
        Select Case operation
            Case ProductBulkPriceOperation.SetVatValue
                _bulkCurrentCaption.Text = "İndiki orta ƏDV"
                _bulkNewCaption.Text = "Yeni orta ƏDV"
                _bulkDifferenceCaption.Text = "Ümumi ƏDV fərqi"
            Case ProductBulkPriceOperation.SetVatRate
                _bulkCurrentCaption.Text = "İndiki orta ƏDV dərəcəsi"
                _bulkNewCaption.Text = "Yeni orta ƏDV dərəcəsi"
                _bulkDifferenceCaption.Text = "Ümumi dərəcə fərqi"
            Case ProductBulkPriceOperation.SetVatAndRate
                _bulkCurrentCaption.Text = "İndiki ƏDV / dərəcə"
                _bulkNewCaption.Text = "Yeni ƏDV / dərəcə"
                _bulkDifferenceCaption.Text = "Ümumi fərq"
            Case Else
                _bulkCurrentCaption.Text = "İndiki orta satış"
                _bulkNewCaption.Text = "Yeni orta satış"
                _bulkDifferenceCaption.Text = "Ümumi qiymət fərqi"
        End Select
    End Sub

    ''' <summary>
    ''' Drops the current preview and disables Apply. This is what forces a new preview after every
    ''' change of operation, value or filter.
    ''' </summary>
    Private Sub InvalidateBulkPreview()
        _bulkPreview = Nothing
        _bulkApplyButton.Enabled = False
        _bulkPreviewGrid.DataSource = Nothing
        ResetBulkSummary()
        _bulkWarningLabel.Text = "Seçim dəyişdi — tətbiqdən əvvəl yeni önizləmə hazırlayın."
        _bulkWarningLabel.ForeColor = WarningOrange
        SetBulkStatus("Seçim dəyişdirildi. 'Önizlə' düyməsini basın.", WarningOrange)
    End Sub

    ''' <summary>
    ''' Each label is checked for Nothing because this can run while the summary cards are still
    ''' being built.
    ''' </summary>
    Private Sub ResetBulkSummary()
        If _bulkMatchedValue IsNot Nothing Then _bulkMatchedValue.Text = "—"
        If _bulkCurrentAverageValue IsNot Nothing Then _bulkCurrentAverageValue.Text = "—"
        If _bulkNewAverageValue IsNot Nothing Then _bulkNewAverageValue.Text = "—"
        If _bulkDifferenceValue IsNot Nothing Then
            _bulkDifferenceValue.Text = "—"
            _bulkDifferenceValue.ForeColor = DarkText
        End If
    End Sub

    ''' <summary>
    ''' Snapshots the current control values into a request. SecondaryValue is sent only when the
    ''' operation uses it, so a hidden editor's leftover value never reaches the service. It throws
    ''' when no operation is selected, and both click handlers show that message to the user.
    ''' </summary>
    Private Function BuildBulkRequest() As ProductBulkPriceRequest
        Dim selected = TryCast(_bulkOperation.SelectedItem, ProductBulkPriceOperationOption)
        If selected Is Nothing Then Throw New InvalidOperationException("Toplu əməliyyat seçilməyib.")
        Return New ProductBulkPriceRequest() With {
            .Operation = selected.Operation,
            .Value = _bulkValue.Value,
            .SecondaryValue = If(selected.UsesSecondaryValue, CType(_bulkSecondaryValue.Value, Decimal?), Nothing),
            .GroupId = GetLookupId(_bulkGroup),
            .CategoryId = GetLookupId(_bulkCategory),
            .UnitId = GetLookupId(_bulkUnit),
            .ActiveOnly = _bulkActiveOnly.Checked}
    End Function

    ''' <summary>
    ''' Returns Nothing both when nothing is selected and when the selected item has no Id;
    ''' DescribeBulkScope treats the latter as no restriction on that filter.
    ''' </summary>
    Private Shared Function GetLookupId(combo As ComboBox) As Integer?
        Dim item = TryCast(combo.SelectedItem, ProductBulkLookupItem)
        Return If(item Is Nothing, CType(Nothing, Integer?), item.Id)
    End Function

    ''' <summary>
    ''' Stores the preview, fills the summary cards and grid, and decides whether Apply may be used.
    ''' The operation read here matches the request, because SetBulkBusy keeps the combo box
    ''' disabled while the preview is computed.
    ''' </summary>
    Private Sub PresentBulkPreview(preview As ProductBulkPricePreview)
        _bulkPreview = preview

        Dim selectedOperation = CType(_bulkOperation.SelectedItem, ProductBulkPriceOperationOption).Operation
        ' Shows changed over matched products; for example, 120 / 450 means 450 products fit the
        ' filters and 120 of them would get a different value.
        _bulkMatchedValue.Text = preview.ChangedCount.ToString("N0", AzerbaijaniCulture) + " / " + preview.MatchedCount.ToString("N0", AzerbaijaniCulture)
        ' Two-value operations show both figures separated by a slash; VAT operations show plain
        ' numbers; everything else is formatted as money.
        If preview.HasSecondaryValue Then
            _bulkCurrentAverageValue.Text = FormatBulkNumber(preview.CurrentAverage) + " / " + FormatBulkNumber(preview.CurrentSecondaryAverage)
            _bulkNewAverageValue.Text = FormatBulkNumber(preview.NewAverage) + " / " + FormatBulkNumber(preview.NewSecondaryAverage)
            _bulkDifferenceValue.Text = FormatSignedBulkNumber(preview.TotalDifference) + " / " + FormatSignedBulkNumber(preview.SecondaryDifference)
            ' With two values the difference is green only when neither total falls; a single
            ' difference is red only below zero, so an unchanged zero total shows green.
            _bulkDifferenceValue.ForeColor = If(preview.TotalDifference >= 0D AndAlso preview.SecondaryDifference >= 0D, SuccessGreen, Color.Firebrick)
        ElseIf IsVatOperation(selectedOperation) Then
            _bulkCurrentAverageValue.Text = FormatBulkNumber(preview.CurrentAverage)
            _bulkNewAverageValue.Text = FormatBulkNumber(preview.NewAverage)
            _bulkDifferenceValue.Text = FormatSignedBulkNumber(preview.TotalDifference)
            _bulkDifferenceValue.ForeColor = If(preview.TotalDifference < 0D, Color.Firebrick, SuccessGreen)
        Else
            _bulkCurrentAverageValue.Text = FormatBulkMoney(preview.CurrentAverage)
            _bulkNewAverageValue.Text = FormatBulkMoney(preview.NewAverage)
            _bulkDifferenceValue.Text = FormatSignedBulkMoney(preview.TotalDifference)
            _bulkDifferenceValue.ForeColor = If(preview.TotalDifference < 0D, Color.Firebrick, SuccessGreen)
        End If
        _bulkPreviewGrid.DataSource = preview.SampleRows
        ConfigureBulkPreviewColumns()

        ' Checks run in order: no match, then invalid values, then nothing to change. Apply is
        ' enabled only when all three pass, so a single invalid new value blocks the whole batch.
        If preview.MatchedCount = 0 Then
            _bulkWarningLabel.Text = "Seçilmiş filtrlərə uyğun məhsul tapılmadı."
            _bulkWarningLabel.ForeColor = WarningOrange
            _bulkApplyButton.Enabled = False
        ElseIf preview.InvalidPriceCount > 0 Then
            _bulkWarningLabel.Text = preview.InvalidPriceCount.ToString() + " məhsulda yeni dəyər etibarsız alınır. Dəyəri və ya filtrləri dəyişin."
            _bulkWarningLabel.ForeColor = Color.Firebrick
            _bulkApplyButton.Enabled = False
        ElseIf preview.ChangedCount = 0 Then
            _bulkWarningLabel.Text = "Uyğun məhsullar var, amma seçilmiş əməliyyat heç bir dəyəri dəyişmir."
            _bulkWarningLabel.ForeColor = WarningOrange
            _bulkApplyButton.Enabled = False
        Else
            ' When more products match than the sample holds, the label says how many are listed;
            ' 500 matches with a 100-row sample reads as the first 100 products being shown.
            Dim limitText = If(preview.MatchedCount > preview.SampleRows.Rows.Count, " İlk " + preview.SampleRows.Rows.Count.ToString() + " məhsul göstərilir.", "")
            _bulkWarningLabel.Text = "Önizləmə hazırdır." + limitText + " Tətbiqdən əvvəl yeni dəyərləri yoxlayın."
            _bulkWarningLabel.ForeColor = SuccessGreen
            _bulkApplyButton.Enabled = True
        End If

        SetBulkStatus(preview.MatchedCount.ToString("N0", AzerbaijaniCulture) + " uyğun məhsul  •  " + preview.ChangedCount.ToString("N0", AzerbaijaniCulture) + " məhsul dəyişəcək  •  " + preview.InvalidPriceCount.ToString("N0", AzerbaijaniCulture) + " riskli dəyər", If(preview.InvalidPriceCount > 0, Color.Firebrick, SuccessGreen))
    End Sub

    ''' <summary>
    ''' Formats the preview grid by column name and skips names that are absent, so the same code
    ''' fits both price and VAT previews. FillWeight is relative: the product column at 170 gets
    ''' about 2.4 times the width of a numeric column at 72.
    ''' </summary>
    Private Sub ConfigureBulkPreviewColumns()
        If _bulkPreviewGrid.Columns.Contains("Id") Then _bulkPreviewGrid.Columns("Id").Visible = False
        Dim numericColumns = New String() {"Alış qiyməti", "İndiki satış", "Yeni satış", "Fərq", "İndiki ƏDV", "Yeni ƏDV", "İndiki ƏDV dərəcəsi", "Yeni ƏDV dərəcəsi"}
        For Each columnName In numericColumns
            If _bulkPreviewGrid.Columns.Contains(columnName) Then
                Dim column = _bulkPreviewGrid.Columns(columnName)
                column.DefaultCellStyle.Format = "N2"
                column.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                column.FillWeight = 72.0F
            End If
        Next
        If _bulkPreviewGrid.Columns.Contains("Məhsul") Then _bulkPreviewGrid.Columns("Məhsul").FillWeight = 170.0F
        If _bulkPreviewGrid.Columns.Contains("Barkod") Then _bulkPreviewGrid.Columns("Barkod").FillWeight = 90.0F
    End Sub

    ''' <summary>
    ''' Builds the scope text used in the status bar and the apply confirmation. Group "A" with
    ''' active-only checked gives "Qrup: A; yalnız aktiv məhsullar"; no filters and the box
    ''' unchecked give "bütün məhsullar".
    ''' </summary>
    Private Function DescribeBulkScope() As String
        Dim parts As New List(Of String)()
        Dim selectedGroup = TryCast(_bulkGroup.SelectedItem, ProductBulkLookupItem)
        Dim selectedCategory = TryCast(_bulkCategory.SelectedItem, ProductBulkLookupItem)
        Dim selectedUnit = TryCast(_bulkUnit.SelectedItem, ProductBulkLookupItem)

        If selectedGroup IsNot Nothing AndAlso selectedGroup.Id.HasValue Then parts.Add("Qrup: " + selectedGroup.Name)
        If selectedCategory IsNot Nothing AndAlso selectedCategory.Id.HasValue Then parts.Add("Kateqoriya: " + selectedCategory.Name)
        If selectedUnit IsNot Nothing AndAlso selectedUnit.Id.HasValue Then parts.Add("Ölçü: " + selectedUnit.Name)
        If _bulkActiveOnly.Checked Then parts.Add("yalnız aktiv məhsullar")

        If parts.Count = 0 Then Return "bütün məhsullar"
        Return String.Join("; ", parts)
    End Function

    ''' <summary>
    ''' Produces the before and after averages line in the apply confirmation, using the same three
    ''' formats that PresentBulkPreview uses for the summary cards.
    ''' </summary>
    Private Shared Function DescribeBulkPreviewChange(operation As ProductBulkPriceOperation, preview As ProductBulkPricePreview) As String
        If preview.HasSecondaryValue Then Return "Orta ƏDV / dərəcə: " + FormatBulkNumber(preview.CurrentAverage) + " / " + FormatBulkNumber(preview.CurrentSecondaryAverage) + " → " + FormatBulkNumber(preview.NewAverage) + " / " + FormatBulkNumber(preview.NewSecondaryAverage)
        If operation = ProductBulkPriceOperation.SetVatValue Then Return "Orta ƏDV: " + FormatBulkNumber(preview.CurrentAverage) + " → " + FormatBulkNumber(preview.NewAverage)
        If operation = ProductBulkPriceOperation.SetVatRate Then Return "Orta ƏDV dərəcəsi: " + FormatBulkNumber(preview.CurrentAverage) + " → " + FormatBulkNumber(preview.NewAverage)
        Return "Orta satış: " + FormatBulkMoney(preview.CurrentAverage) + " → " + FormatBulkMoney(preview.NewAverage)
    End Function

    ''' <summary>
    ''' Locks every bulk input while the service works, so the request and the selected operation
    ''' stay consistent until the await completes. Leaving busy state does not re-enable Apply; only
    ''' PresentBulkPreview decides that.
    ''' </summary>
    Private Sub SetBulkBusy(isBusy As Boolean)
        _isBulkBusy = isBusy
        _bulkPreviewButton.Enabled = Not isBusy
        _bulkOperation.Enabled = Not isBusy
        _bulkValue.Enabled = Not isBusy
        _bulkSecondaryValue.Enabled = Not isBusy
        _bulkGroup.Enabled = Not isBusy
        _bulkCategory.Enabled = Not isBusy
        _bulkUnit.Enabled = Not isBusy
        _bulkActiveOnly.Enabled = Not isBusy
        If isBusy Then _bulkApplyButton.Enabled = False
        Cursor = If(isBusy, Cursors.WaitCursor, Cursors.Default)
    End Sub

    Private Sub SetBulkStatus(text As String, color As Color)
        _bulkStatusLabel.Text = text
        _bulkStatusLabel.ForeColor = color
    End Sub

    Private Shared Function FormatBulkMoney(value As Decimal) As String
        Return value.ToString("N2", AzerbaijaniCulture) + " ₼"
    End Function

    ''' <summary>
    ''' A plus sign is added only for positive values; negatives carry the culture's minus sign, and
    ''' zero has no sign at all.
    ''' </summary>
    Private Shared Function FormatSignedBulkMoney(value As Decimal) As String
        Return If(value > 0D, "+", "") + value.ToString("N2", AzerbaijaniCulture) + " ₼"
    End Function

    Private Shared Function FormatBulkNumber(value As Decimal) As String
        Return value.ToString("N2", AzerbaijaniCulture)
    End Function

    Private Shared Function FormatSignedBulkNumber(value As Decimal) As String
        Return If(value > 0D, "+", "") + value.ToString("N2", AzerbaijaniCulture)
    End Function

    Private Shared Function IsVatOperation(operation As ProductBulkPriceOperation) As Boolean
        Return operation = ProductBulkPriceOperation.SetVatValue OrElse operation = ProductBulkPriceOperation.SetVatRate OrElse operation = ProductBulkPriceOperation.SetVatAndRate
    End Function

    ''' <summary>
    ''' Builds the script tab: a header with action buttons, a count line, the script grid, the
    ''' result area and a status line. The two percent rows split the spare height 66 to 34 between
    ''' the list and the results.
    ''' </summary>
    Private Sub ConfigureScriptPanel(panel As Control)
        panel.BackColor = CardBackground
        panel.Padding = New Padding(16)

        Dim mainLayout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 5,
            .BackColor = CardBackground}
        mainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0))
        mainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 30.0))
        mainLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 66.0))
        mainLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 34.0))
        mainLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 31.0))

        Dim headerLayout As New TableLayoutPanel() With {.Dock = DockStyle.Fill, .ColumnCount = 2, .RowCount = 1, .BackColor = CardBackground, .Margin = New Padding(0)}
        headerLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0))
        headerLayout.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        headerLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0))

        Dim titleBlock As New Panel() With {.Dock = DockStyle.Fill, .BackColor = CardBackground}
        Dim title As New Label() With {.AutoSize = True, .Text = "Saxlanmış skriptlər", .Font = New Font("Segoe UI Semibold", 12.0!, FontStyle.Bold), .ForeColor = DarkText, .Location = New Point(0, 1)}
        Dim subtitle As New Label() With {.AutoSize = True, .Text = "Standart və şəxsi tapşırıqlar məlumat bazasında", .Font = New Font("Segoe UI", 8.5!), .ForeColor = MutedText, .Location = New Point(1, 28)}
        titleBlock.Controls.Add(title)
        titleBlock.Controls.Add(subtitle)

        Dim actions As New FlowLayoutPanel() With {.Dock = DockStyle.Fill, .AutoSize = True, .FlowDirection = FlowDirection.LeftToRight, .WrapContents = False, .BackColor = CardBackground, .Margin = New Padding(8, 5, 0, 5)}
        _newButton = CreateButton("＋ Yeni skript", PrimaryBlue, Color.White, 112)
        _openButton = CreateButton("Redaktə et", Color.FromArgb(238, 242, 249), DarkText, 104)
        _runButton = CreateButton("▶  İcra et", SuccessGreen, Color.White, 112)
        _renameButton = CreateButton("Adını dəyiş", Color.FromArgb(238, 242, 249), DarkText, 104)
        _deleteButton = CreateButton("Sil", Color.FromArgb(255, 232, 232), Color.Firebrick, 62)
        Dim refreshButton = CreateButton("Yenilə", Color.FromArgb(238, 242, 249), DarkText, 72)
        AddHandler _newButton.Click, AddressOf NewScript_Click
        AddHandler _openButton.Click, AddressOf OpenSelectedScript_Click
        AddHandler _runButton.Click, AddressOf RunScript_Click
        AddHandler _renameButton.Click, AddressOf RenameSelectedScript_Click
        AddHandler _deleteButton.Click, AddressOf DeleteSelectedScript_Click
        AddHandler refreshButton.Click, AddressOf RefreshScripts_Click
        actions.Controls.Add(_newButton)
        actions.Controls.Add(_openButton)
        actions.Controls.Add(_runButton)
        actions.Controls.Add(_renameButton)
        actions.Controls.Add(_deleteButton)
        actions.Controls.Add(refreshButton)

        headerLayout.Controls.Add(titleBlock, 0, 0)
        headerLayout.Controls.Add(actions, 1, 0)

        _scriptCountLabel = New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleLeft, .ForeColor = MutedText, .Font = New Font("Segoe UI", 8.5!)}

        ' Columns are defined by hand with AutoGenerateColumns off, and Rows.Add later passes name
        ' then source in that same order. AllCells row sizing lets wrapped long names grow the row
        ' height.
        _scriptList = New DataGridView() With {
            .Dock = DockStyle.Fill,
            .ReadOnly = True,
            .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False,
            .AllowUserToResizeRows = False,
            .AllowUserToOrderColumns = False,
            .AutoGenerateColumns = False,
            .AutoSizeRowsMode = DataGridViewAutoSizeRowsMode.AllCells,
            .ColumnHeadersHeight = 34,
            .ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.DisableResizing,
            .RowHeadersVisible = False,
            .MultiSelect = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .BorderStyle = BorderStyle.None,
            .Font = New Font("Segoe UI", 10.5!),
            .BackgroundColor = Color.White,
            .GridColor = Color.FromArgb(231, 236, 245),
            .EnableHeadersVisualStyles = False}
        _scriptList.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(238, 243, 251)
        _scriptList.ColumnHeadersDefaultCellStyle.ForeColor = DarkText
        _scriptList.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI Semibold", 9.5!, FontStyle.Bold)
        _scriptList.RowsDefaultCellStyle.SelectionBackColor = Color.FromArgb(220, 234, 255)
        _scriptList.RowsDefaultCellStyle.SelectionForeColor = DarkText
        _scriptList.RowsDefaultCellStyle.Padding = New Padding(5, 5, 5, 5)

        Dim nameColumn As New DataGridViewTextBoxColumn() With {.Name = "ScriptName", .HeaderText = "Skriptin tam adı", .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill, .MinimumWidth = 520, .FillWeight = 100.0F, .SortMode = DataGridViewColumnSortMode.NotSortable}
        nameColumn.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        Dim sourceColumn As New DataGridViewTextBoxColumn() With {.Name = "ScriptSource", .HeaderText = "Mənbə", .Width = 115, .MinimumWidth = 95, .SortMode = DataGridViewColumnSortMode.NotSortable}
        sourceColumn.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
        _scriptList.Columns.Add(nameColumn)
        _scriptList.Columns.Add(sourceColumn)

        ' A double-click on the header has row index -1 and is ignored, so only a double-click on
        ' a script row opens the editor.
        AddHandler _scriptList.CellDoubleClick, Sub(sender, e) If e.RowIndex >= 0 Then OpenSelectedScript_Click(sender, EventArgs.Empty)
        AddHandler _scriptList.SelectionChanged, AddressOf ScriptList_SelectedIndexChanged

        Dim resultSection As New Panel() With {.Dock = DockStyle.Fill, .BackColor = CardBackground, .Padding = New Padding(0, 7, 0, 0), .Margin = New Padding(0)}
        ConfigureResultPanel(resultSection)

        _statusLabel = New Label() With {.Dock = DockStyle.Fill, .Height = 31, .TextAlign = ContentAlignment.MiddleLeft, .Padding = New Padding(8, 0, 0, 0), .BackColor = Color.FromArgb(246, 249, 253), .ForeColor = MutedText, .Text = "Hazırdır  •  F5: seçilmiş skripti icra et  •  Ctrl+N: yeni skript"}

        mainLayout.Controls.Add(headerLayout, 0, 0)
        mainLayout.Controls.Add(_scriptCountLabel, 0, 1)
        mainLayout.Controls.Add(_scriptList, 0, 2)
        mainLayout.Controls.Add(resultSection, 0, 3)
        mainLayout.Controls.Add(_statusLabel, 0, 4)
        panel.Controls.Add(mainLayout)
    End Sub

    ''' <summary>
    ''' Builds the result tabs: tab 0 shows result tables, tab 1 shows execution messages. Several
    ''' methods switch tabs by these indexes. The table selector stays hidden until a run returns
    ''' more than one table.
    ''' </summary>
    Private Sub ConfigureResultPanel(panel As Control)
        panel.BackColor = CardBackground

        _resultTabs = New TabControl() With {.Dock = DockStyle.Fill, .Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold)}

        Dim resultTab As New TabPage("Nəticə") With {.BackColor = CardBackground, .Padding = New Padding(4)}
        Dim messageTab As New TabPage("İcra məlumatı") With {.BackColor = CardBackground, .Padding = New Padding(4)}

        _resultSelector = New ComboBox() With {.Dock = DockStyle.Top, .Height = 30, .DropDownStyle = ComboBoxStyle.DropDownList, .Font = New Font("Segoe UI", 9.0!), .Visible = False}
        AddHandler _resultSelector.SelectedIndexChanged, AddressOf ResultSelector_SelectedIndexChanged

        _resultGrid = New DataGridView() With {
            .Dock = DockStyle.Fill,
            .ReadOnly = True,
            .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False,
            .AllowUserToOrderColumns = True,
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCells,
            .BackgroundColor = Color.White,
            .BorderStyle = BorderStyle.None,
            .RowHeadersVisible = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
            .Font = New Font("Segoe UI", 9.0!)}
        _resultGrid.ColumnHeadersDefaultCellStyle.BackColor = Color.FromArgb(238, 243, 251)
        _resultGrid.ColumnHeadersDefaultCellStyle.ForeColor = DarkText
        _resultGrid.ColumnHeadersDefaultCellStyle.Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold)
        _resultGrid.EnableHeadersVisualStyles = False

        _messages = New RichTextBox() With {
            .Dock = DockStyle.Fill,
            .ReadOnly = True,
            .BorderStyle = BorderStyle.None,
            .BackColor = Color.FromArgb(250, 252, 255),
            .ForeColor = DarkText,
            .Font = New Font("Consolas", 9.5!)}

        resultTab.Controls.Add(_resultGrid)
        ' Grid (Fill) is added before the selector (Top) so docking puts the selector above the
        ' grid.
        resultTab.Controls.Add(_resultSelector)
        messageTab.Controls.Add(_messages)
        _resultTabs.TabPages.Add(resultTab)
        _resultTabs.TabPages.Add(messageTab)
        panel.Controls.Add(_resultTabs)
    End Sub

    ''' <summary>
    ''' Shared factory for flat buttons; the border takes the fill colour so the button shows no
    ''' separate outline.
    ''' </summary>
    Private Shared Function CreateButton(text As String, backColor As Color, foreColor As Color, width As Integer) As Button
        Dim button As New Button() With {
            .Text = text,
            .Width = width,
            .Height = 36,
            .FlatStyle = FlatStyle.Flat,
            .BackColor = backColor,
            .ForeColor = foreColor,
            .Font = New Font("Segoe UI Semibold", 9.0!, FontStyle.Bold),
            .Cursor = Cursors.Hand,
            .Margin = New Padding(4, 1, 4, 1),
            .UseVisualStyleBackColor = False}
        button.FlatAppearance.BorderColor = backColor
        Return button
    End Function

    ''' <summary>
    ''' Reloads the list from the service and reselects selectId when it is given. If loading fails,
    ''' _scripts is already cleared but the grid keeps its old rows, since PopulateScriptList is
    ''' never reached.
    ''' </summary>
    Private Sub ReloadScripts(Optional selectId As Integer? = Nothing)
        Try
            _scripts.Clear()
            _scripts.AddRange(_service.GetScripts())
            PopulateScriptList(selectId)
        Catch ex As Exception
            SetStatus("Skript siyahısı oxunmadı.", Color.Firebrick)
            ShowError("Skript siyahısı oxunmadı.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the grid rows from _scripts and tags each row with its script object. It selects
    ''' the row whose Id matches selectId, else the first row, then syncs _currentScript by calling
    ''' the selection handler directly, whatever events the clearing and refilling raised.
    ''' </summary>
    Private Sub PopulateScriptList(Optional selectId As Integer? = Nothing)
        _scriptList.SuspendLayout()
        Dim rowToSelect As DataGridViewRow = Nothing
        Try
            _scriptList.Rows.Clear()
            For Each script In _scripts
                Dim rowIndex As Integer = _scriptList.Rows.Add(script.Name, If(script.IsStandard, "Standart", "Şəxsi"))
                Dim row As DataGridViewRow = _scriptList.Rows(rowIndex)
                row.Tag = script
                row.Cells(0).ToolTipText = script.Name
                ' If several scripts share the requested Id, the last one in the list is selected.
                If selectId.HasValue AndAlso script.Id = selectId.Value Then rowToSelect = row
            Next
            If rowToSelect Is Nothing AndAlso _scriptList.Rows.Count > 0 Then rowToSelect = _scriptList.Rows(0)
            If rowToSelect IsNot Nothing Then
                _scriptList.ClearSelection()
                rowToSelect.Selected = True
                _scriptList.CurrentCell = rowToSelect.Cells(0)
                EnsureScriptRowVisible(rowToSelect.Index)
            End If
        Finally
            _scriptList.ResumeLayout()
        End Try

        _scriptCountLabel.Text = _scriptList.Rows.Count.ToString() + " skript"
        ScriptList_SelectedIndexChanged(_scriptList, EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Scrolls only when the scroll can succeed: the index must be in range, the grid must have a
    ''' handle (it has none during construction) and there must be room for at least one row below
    ''' the header.
    ''' </summary>
    Private Sub EnsureScriptRowVisible(rowIndex As Integer)
        If _scriptList Is Nothing OrElse rowIndex < 0 OrElse rowIndex >= _scriptList.Rows.Count Then Return
        If Not _scriptList.IsHandleCreated OrElse _scriptList.ClientSize.Height <= _scriptList.ColumnHeadersHeight + 2 Then Return
        If _scriptList.DisplayedRowCount(True) <= 0 Then Return

        _scriptList.FirstDisplayedScrollingRowIndex = rowIndex
    End Sub

    ''' <summary>
    ''' Keeps _currentScript equal to the selected row's script, or Nothing when no row is selected.
    ''' </summary>
    Private Sub ScriptList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim selected = GetSelectedScript()
        If selected Is Nothing Then
            _currentScript = Nothing
        Else
            _currentScript = selected
        End If
    End Sub

    ''' <summary>
    ''' Opens the selected script's SQL in the editor and saves it back under the same name with
    ''' overwrite on. Cancelling the dialog changes nothing; an error while reading or saving is
    ''' shown as a save failure.
    ''' </summary>
    Private Sub OpenSelectedScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim script = GetSelectedScript()
        If script Is Nothing Then
            ModernTaskDialog.ShowInformation(Me, "Skript seçilməyib", "Redaktə etmək üçün siyahıdan bir skript seçin.")
            Return
        End If

        Try
            Dim sqlText As String = _service.ReadScript(script)

            Using editor As New SqlScriptEditorDialog("SQL skriptini redaktə et", script.Name, sqlText, False)
                If editor.ShowDialog(Me) <> DialogResult.OK Then Return

                Dim saved As SqlTaskScriptInfo = _service.SaveScript(script.Name, editor.SqlText, True)
                AfterScriptSaved(saved)
            End Using
        Catch ex As Exception
            ShowError("Skript saxlanmadı.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Prefers the current row and falls back to the first selected row; the script comes from the
    ''' row Tag set in PopulateScriptList.
    ''' </summary>
    Private Function GetSelectedScript() As SqlTaskScriptInfo
        If _scriptList Is Nothing Then Return Nothing
        If _scriptList.CurrentRow IsNot Nothing Then Return TryCast(_scriptList.CurrentRow.Tag, SqlTaskScriptInfo)
        If _scriptList.SelectedRows.Count > 0 Then Return TryCast(_scriptList.SelectedRows(0).Tag, SqlTaskScriptInfo)
        Return Nothing
    End Function

    ''' <summary>
    ''' Asks for a new name and passes it to the service. Nothing (cancel) or an identical name
    ''' stops here; the comparison is case-sensitive, so a change of letter case alone counts as a
    ''' rename. An all-blank entry arrives as an empty string.
    ''' </summary>
    Private Sub RenameSelectedScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim script = GetSelectedScript()
        If script Is Nothing Then
            ModernTaskDialog.ShowInformation(Me, "Skript seçilməyib", "Adını dəyişmək üçün siyahıdan bir skript seçin.")
            Return
        End If

        Dim newName = PromptForScriptName(script.Name, "Skriptin adını dəyiş", "Yeni adı yazın. SQL kodu olduğu kimi qalacaq.", "Yadda saxla")
        If newName Is Nothing OrElse String.Equals(newName, script.Name, StringComparison.CurrentCulture) Then Return

        Try
            Dim renamed = _service.RenameScript(script, newName)
            ' _currentScript is updated before the reload so later refreshes reselect the renamed
            ' row by its Id.
            If _currentScript IsNot Nothing AndAlso _currentScript.Id = renamed.Id Then _currentScript = renamed
            ReloadScripts(renamed.Id)
            SetStatus("Skriptin adı dəyişdirildi: " + renamed.Name, SuccessGreen)
        Catch ex As Exception
            ShowError("Skriptin adı dəyişdirilmədi.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the stored script after a danger-styled confirmation. The list is then reloaded
    ''' without an Id, so the first remaining row becomes selected.
    ''' </summary>
    Private Sub DeleteSelectedScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim script = GetSelectedScript()
        If script Is Nothing Then
            ModernTaskDialog.ShowInformation(Me, "Skript seçilməyib", "Silmək üçün siyahıdan bir skript seçin.")
            Return
        End If

        Dim choice = ModernTaskDialog.Confirm(Me, "Skripti sil",
                                              "Bu SQL tapşırığı siyahıdan silinsin?" + Environment.NewLine + Environment.NewLine +
                                              script.Name + Environment.NewLine + Environment.NewLine +
                                              "SQL kodu icra olunmayacaq; yalnız saxlanmış tapşırıq siyahıdan götürüləcək.",
                                              "Sil", "Ləğv et", ModernTaskDialogKind.Danger)

        If Not choice Then Return

        Try
            _service.DeleteScript(script)
            _currentScript = Nothing
            ReloadScripts()
            ' Uses the name captured before deletion, because the script is no longer in the
            ' reloaded list.
            SetStatus("Skript siyahıdan silindi: " + script.Name, Color.Firebrick)
        Catch ex As Exception
            ShowError("Skript silinmədi.", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Creates a script with overwrite off. The service's IOException is handled as a name that
    ''' already exists: the user may confirm an overwrite, which saves again with overwrite on. This
    ''' Catch must stay ahead of the general one, or the overwrite prompt would never be reached.
    ''' </summary>
    Private Sub NewScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using editor As New SqlScriptEditorDialog("Yeni SQL skripti", "", "", True)
            If editor.ShowDialog(Me) <> DialogResult.OK Then Return

            Try
                Dim created As SqlTaskScriptInfo = _service.SaveScript(editor.ScriptName, editor.SqlText, False)
                AfterScriptSaved(created)
            Catch ex As System.IO.IOException
                Dim overwrite = ModernTaskDialog.Confirm(Me, "Skript mövcuddur",
                                                        "Bu adda SQL tapşırığı məlumat bazasında artıq var." + Environment.NewLine + Environment.NewLine +
                                                        "Mövcud skriptin üzərinə yazılsın?",
                                                        "Üzərinə yaz", "Ləğv et", ModernTaskDialogKind.Warning)
                If Not overwrite Then Return
                Try
                    Dim saved As SqlTaskScriptInfo = _service.SaveScript(editor.ScriptName, editor.SqlText, True)
                    AfterScriptSaved(saved)
                Catch innerError As Exception
                    ShowError("Skript saxlanmadı.", innerError)
                End Try
            Catch ex As Exception
                ShowError("Skript saxlanmadı.", ex)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Common ending for every save: select the saved script by Id after reloading and report
    ''' success in the status line.
    ''' </summary>
    Private Sub AfterScriptSaved(saved As SqlTaskScriptInfo)
        _currentScript = saved
        ReloadScripts(saved.Id)
        SetStatus("Skript saxlanıldı: " + saved.Name, SuccessGreen)
    End Sub

    ''' <summary>
    ''' Shows a waiting message on the messages tab while the script runs in the background.
    ''' </summary>
    Private Sub PresentRunningState()
        Dim infoText = "ƏMƏLİYYAT DAVAM EDİR" + Environment.NewLine + Environment.NewLine +
                       "SQL tapşırığı icra olunur. Zəhmət olmasa səbirli olun və pəncərəni bağlamayın."

        SetExecutionMessage(infoText, WarningOrange, Color.FromArgb(255, 249, 231), "İcra olunur…")
        _resultTabs.SelectedIndex = 1
        SetStatus("Əməliyyat davam edir  •  " +
                  "Zəhmət olmasa səbirli olun..." +
                  "", WarningOrange)
    End Sub

    ''' <summary>
    ''' Used when a run ends with OperationCanceledException; the full reason goes into the message
    ''' box and a shortened one into the status line.
    ''' </summary>
    Private Sub PresentStoppedState(reason As String)
        Dim infoText = "ƏMƏLİYYAT DAYANDIRILDI" + Environment.NewLine + Environment.NewLine +
                       "Səbəb: " + reason

        SetExecutionMessage(infoText, Color.FromArgb(160, 92, 0), Color.FromArgb(255, 247, 230), "İcra dayandırıldı")
        _resultTabs.SelectedIndex = 1
        SetStatus("Əməliyyat dayandırıldı  •  " + GetShortStatusText(reason), Color.FromArgb(160, 92, 0))
    End Sub

    ''' <summary>
    ''' Shows the failure in three places: the message tab, a status line shortened to 150
    ''' characters, and a modal error dialog with the full reason.
    ''' </summary>
    Private Sub PresentFailedState(exception As Exception)
        Dim reason = GetExecutionFailureReason(exception)
        Dim infoText = "ƏMƏLİYYAT TAMAMLANMADI" + Environment.NewLine + Environment.NewLine +
                       "Əməliyyat təhlükəsiz şəkildə dayandırıldı." + Environment.NewLine +
                       "Səbəb: " + reason

        SetExecutionMessage(infoText, Color.Firebrick, Color.FromArgb(255, 240, 240), "İcra tamamlanmadı")
        _resultTabs.SelectedIndex = 1
        SetStatus("Əməliyyat tamamlanmadı  •  Səbəb: " + GetShortStatusText(reason), Color.Firebrick)
        ModernTaskDialog.ShowError(Me, "SQL əməliyyatı dayandı", "Əməliyyat tamamlanmadı." + Environment.NewLine + Environment.NewLine + "Səbəb: " + reason)
    End Sub

    ''' <summary>
    ''' Reports the innermost exception's message, so a wrapper exception still shows the underlying
    ''' cause. A null exception or a blank message gives a generic unknown-error text.
    ''' </summary>
    Private Shared Function GetExecutionFailureReason(exception As Exception) As String
        If exception Is Nothing Then Return "Naməlum xəta baş verdi."

        Dim rootCause = exception.GetBaseException()
        Dim message = If(rootCause.Message, "").Trim()
        Return If(message.Length = 0, "Naməlum xəta baş verdi.", message)
    End Function

    ''' <summary>
    ''' Flattens line breaks and caps the text at 150 characters; a 200-character reason becomes its
    ''' first 149 characters, trimmed, plus an ellipsis. Exactly 150 characters are kept as they
    ''' are.
    ''' </summary>
    Private Shared Function GetShortStatusText(value As String) As String
        Dim text = If(value, "").Replace(vbCr, " ").Replace(vbLf, " ").Trim()
        Return If(text.Length <= 150, text, text.Substring(0, 149).TrimEnd() + "…")
    End Function

    ''' <summary>
    ''' Setting the caret to 0 and scrolling to it keeps the start of the message in view after the
    ''' text is replaced. Only the second tab's caption changes, to reflect the run state.
    ''' </summary>
    Private Sub SetExecutionMessage(text As String, foreColor As Color, backColor As Color, tabCaption As String)
        _messages.BackColor = backColor
        _messages.ForeColor = foreColor
        _messages.Font = ExecutionMessageFont
        _messages.Text = text
        _messages.SelectionStart = 0
        _messages.ScrollToCaret()

        If _resultTabs.TabPages.Count > 1 Then _resultTabs.TabPages(1).Text = tabCaption
    End Sub

    ''' <summary>
    ''' Read-only queries run without asking. Destructive scripts get a danger prompt asking about a
    ''' backup; any other risk level gets a warning prompt. The risk level comes from the service's
    ''' reading of the SQL text.
    ''' </summary>
    Private Function ConfirmExecution(ByVal risk As SqlTaskRiskLevel, ByVal scriptName As String) As Boolean
        If risk = SqlTaskRiskLevel.ReadOnlyQuery Then Return True

        Dim databaseName = _service.GetDatabaseDisplayName()
        Dim scope = "Seçilmiş skript: " + scriptName

        If risk = SqlTaskRiskLevel.Destructive Then
            Return ModernTaskDialog.Confirm(Me, "Kritik SQL əməliyyatını təsdiqləyin",
                                            scope + " məlumat silə və ya bazanın strukturunu dəyişə bilər." + Environment.NewLine + Environment.NewLine +
                                            "Baza: " + databaseName + Environment.NewLine +
                                            "Ehtiyat nüsxənin mövcud olduğuna əminsiniz?",
                                            "İcra et", "Ləğv et", ModernTaskDialogKind.Danger)
        End If

        Return ModernTaskDialog.Confirm(Me, "Məlumat dəyişikliklərini təsdiqləyin",
                                        scope + " məlumat bazasında dəyişiklik edəcək." + Environment.NewLine + Environment.NewLine +
                                        "Baza: " + databaseName + Environment.NewLine +
                                        "İcra davam etsin?",
                                        "İcra et", "Ləğv et", ModernTaskDialogKind.Warning)
    End Function

    ''' <summary>
    ''' Shows the result of a successful run. _lastResult is set before SelectedIndex changes,
    ''' because those changes fire ResultSelector_SelectedIndexChanged, which reads it; when the
    ''' selector is cleared that handler sees index -1 and does nothing.
    ''' </summary>
    Private Sub PresentResult(result As SqlTaskExecutionResult)
        _lastResult = result
        _resultSelector.Items.Clear()
        For tableIndex As Integer = 0 To result.Tables.Count - 1
            Dim table = result.Tables(tableIndex)
            _resultSelector.Items.Add("Nəticə " + (tableIndex + 1).ToString() + "  •  " + table.Rows.Count.ToString() + " sətir")
        Next
        _resultSelector.Visible = result.Tables.Count > 1

        ' With no result tables the message tab is shown instead of an empty grid.
        If result.Tables.Count > 0 Then
            _resultSelector.SelectedIndex = 0
            _resultGrid.DataSource = result.Tables(0)
            _resultTabs.SelectedIndex = 0
        Else
            _resultGrid.DataSource = Nothing
            _resultTabs.SelectedIndex = 1
        End If

        Dim infoText As New System.Text.StringBuilder()
        infoText.AppendLine("ƏMƏLİYYAT UĞURLA TAMAMLANDI")
        infoText.AppendLine()
        infoText.AppendLine("Baza: " + _service.GetDatabaseDisplayName())
        infoText.AppendLine("Paket sayı: " + result.BatchCount.ToString())
        infoText.AppendLine("Nəticə cədvəli: " + result.Tables.Count.ToString())
        infoText.AppendLine("Dəyişən sətir: " + result.AffectedRows.ToString())
        ' Elapsed seconds use the current culture's decimal separator, since no culture is passed;
        ' 1.234 seconds is shown as 1.23 or 1,23.
        infoText.AppendLine("Müddət: " + result.Elapsed.TotalSeconds.ToString("0.00") + " saniyə")
        If result.Messages.Count > 0 Then
            infoText.AppendLine()
            infoText.AppendLine("SQL mesajları:")
            For Each message In result.Messages
                infoText.AppendLine("• " + message)
            Next
        End If

        SetExecutionMessage(infoText.ToString(), SuccessGreen, Color.FromArgb(237, 250, 244), "İcra məlumatı ✓")
        ' Adds up the rows of every returned table for the status line; affected rows are reported
        ' separately as the service counted them.
        Dim rowTotal As Integer = result.Tables.Sum(Function(table As DataTable) table.Rows.Count)
        SetStatus("Uğurla tamamlandı  •  " + rowTotal.ToString() + " nəticə sətri  •  " + result.AffectedRows.ToString() + " dəyişən sətir  •  " + result.Elapsed.TotalSeconds.ToString("0.00") + " san.", SuccessGreen)
    End Sub

    ''' <summary>
    ''' The range check ignores -1, which appears while the item list is being cleared or refilled.
    ''' </summary>
    Private Sub ResultSelector_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _lastResult Is Nothing Then Return
        Dim selectedIndex As Integer = _resultSelector.SelectedIndex
        If selectedIndex >= 0 AndAlso selectedIndex < _lastResult.Tables.Count Then
            _resultGrid.DataSource = _lastResult.Tables(selectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Wipes the previous run's tables and messages before a new run, so old results are never
    ''' shown next to the new run's status.
    ''' </summary>
    Private Sub ClearResults()
        _lastResult = Nothing
        _resultSelector.Items.Clear()
        _resultSelector.Visible = False
        _resultGrid.DataSource = Nothing
        _messages.BackColor = Color.FromArgb(250, 252, 255)
        _messages.ForeColor = DarkText
        _messages.Font = ExecutionDefaultFont
        _messages.Clear()
        If _resultTabs.TabPages.Count > 1 Then _resultTabs.TabPages(1).Text = "İcra məlumatı"
    End Sub

    ''' <summary>
    ''' Locks the script actions and the list itself during a run, so the selection and the script
    ''' being run cannot change mid-execution.
    ''' </summary>
    Private Sub SetBusy(ByVal isBusy As Boolean)
        _isExecuting = isBusy
        _runButton.Enabled = Not isBusy
        _openButton.Enabled = Not isBusy
        _renameButton.Enabled = Not isBusy
        _deleteButton.Enabled = Not isBusy
        _newButton.Enabled = Not isBusy
        _scriptList.Enabled = Not isBusy
        _runButton.Text = If(isBusy, "İcra olunur...", "▶  İcra et")
        Cursor = If(isBusy, Cursors.WaitCursor, Cursors.Default)
    End Sub

    Private Sub SetStatus(text As String, color As Color)
        _statusLabel.Text = text
        _statusLabel.ForeColor = color
    End Sub

    ''' <summary>
    ''' Reloads from the database but keeps the current script selected by Id; if it no longer
    ''' exists, the first row is selected.
    ''' </summary>
    Private Sub RefreshScripts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim selectedId As Integer? = If(_currentScript Is Nothing, CType(Nothing, Integer?), _currentScript.Id)
        SetStatus("SQL tapşırıqları məlumat bazasından yeniləndi.", PrimaryBlue)
        ReloadScripts(selectedId)
    End Sub

    ''' <summary>
    ''' Builds a small modal dialog in code. Nothing is returned on cancel and the trimmed name on
    ''' OK. AcceptButton and CancelButton map Enter and Esc, and Using disposes the form together
    ''' with its controls.
    ''' </summary>
    Private Function PromptForScriptName(defaultName As String, Optional dialogTitle As String = "SQL skriptini saxla", Optional noteText As String = "Skript məlumat bazasında saxlanacaq və bütün redaktələr buradan ediləcək.", Optional confirmText As String = "Saxla") As String
        Using dialog As New Form()
            dialog.Text = dialogTitle
            dialog.StartPosition = FormStartPosition.CenterParent
            dialog.FormBorderStyle = FormBorderStyle.FixedDialog
            dialog.MinimizeBox = False
            dialog.MaximizeBox = False
            dialog.ShowInTaskbar = False
            dialog.ClientSize = New Size(460, 168)
            dialog.BackColor = Color.White
            dialog.Font = New Font("Segoe UI", 9.0!)

            Dim title As New Label() With {.AutoSize = True, .Text = "Skriptin adını yazın", .Font = New Font("Segoe UI Semibold", 12.0!, FontStyle.Bold), .ForeColor = DarkText, .Location = New Point(20, 16)}
            Dim note As New Label() With {.AutoSize = True, .Text = noteText, .ForeColor = MutedText, .Location = New Point(21, 45)}
            Dim nameText As New TextBox() With {.Text = defaultName, .Location = New Point(23, 73), .Size = New Size(414, 27), .Font = New Font("Segoe UI", 10.0!)}
            Dim cancelButton = CreateButton("Ləğv et", Color.FromArgb(238, 242, 249), DarkText, 92)
            cancelButton.Location = New Point(241, 116)
            cancelButton.DialogResult = DialogResult.Cancel
            Dim saveButton = CreateButton(confirmText, PrimaryBlue, Color.White, 96)
            ' Save ends at 341 + 96 = 437, the same right edge as the text box at 23 + 414; Cancel
            ' ends at 333, leaving an 8-pixel gap.
            saveButton.Location = New Point(341, 116)
            saveButton.DialogResult = DialogResult.OK

            dialog.Controls.Add(title)
            dialog.Controls.Add(note)
            dialog.Controls.Add(nameText)
            dialog.Controls.Add(cancelButton)
            dialog.Controls.Add(saveButton)
            dialog.AcceptButton = saveButton
            dialog.CancelButton = cancelButton
            nameText.SelectAll()

            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return Nothing
            Return nameText.Text.Trim()
        End Using
    End Function

    Private Sub ShowError(context As String, exception As Exception)
        ModernTaskDialog.ShowError(Me, "Xəta", context + Environment.NewLine + Environment.NewLine + "Səbəb: " + GetExecutionFailureReason(exception))
    End Sub

    ''' <summary>
    ''' Form-level shortcuts that work whichever control has focus. F5 previews on the bulk tab and
    ''' runs the selected script otherwise; Ctrl+N creates a script only on the script tab.
    ''' Returning True consumes the key, and the equality test means that keys with extra modifiers,
    ''' such as Shift+F5, pass through.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        If keyData = Keys.F5 Then
            If _workspaceTabs IsNot Nothing AndAlso _workspaceTabs.SelectedIndex = 1 Then
                BulkPreview_Click(_bulkPreviewButton, EventArgs.Empty)
            Else
                RunScript_Click(_runButton, EventArgs.Empty)
            End If
            Return True
        End If
        If keyData = (Keys.Control Or Keys.N) AndAlso _workspaceTabs IsNot Nothing AndAlso _workspaceTabs.SelectedIndex = 0 Then
            NewScript_Click(_newButton, EventArgs.Empty)
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

    ''' <summary>
    ''' Builds the request on the UI thread, computes the preview on a worker thread, and resumes on
    ''' the UI thread to display it. Preview state is cleared before the await, so Apply cannot use
    ''' old numbers while the new ones are being computed.
    ''' </summary>
    Private Async Sub BulkPreview_Click(sender As Object, e As EventArgs)
        If _isBulkBusy Then Return

        Dim request As ProductBulkPriceRequest
        Try
            request = BuildBulkRequest()
        Catch ex As Exception
            ModernTaskDialog.ShowInformation(Me, "Seçim natamamdır", ex.Message)
            Return
        End Try

        SetBulkBusy(True)
        _bulkPreviewButton.Text = "Hesablanır..."
        _bulkPreview = Nothing
        _bulkApplyButton.Enabled = False
        Dim selectedOperation = CType(_bulkOperation.SelectedItem, ProductBulkPriceOperationOption)
        _bulkWarningLabel.Text = "Hesablanır: " + selectedOperation.Name
        _bulkWarningLabel.ForeColor = WarningOrange
        SetBulkStatus("Məhsullar seçilir və yeni dəyərlər hesablanır  •  " + DescribeBulkScope(), WarningOrange)

        Try
            ' The lambda captures the request object, not the controls, so the worker thread never
            ' reads WinForms controls.
            Dim preview = Await Task.Run(Function() _bulkPriceService.Preview(request))
            PresentBulkPreview(preview)
        Catch ex As Exception
            ResetBulkSummary()
            _bulkPreviewGrid.DataSource = Nothing
            _bulkWarningLabel.Text = "Önizləmə hazırlanmadı: " + ex.Message
            _bulkWarningLabel.ForeColor = Color.Firebrick
            SetBulkStatus("Önizləmə tamamlanmadı  •  " + GetShortStatusText(ex.Message), Color.Firebrick)
            ModernTaskDialog.ShowError(Me, "Önizləmə hazırlanmadı", "Toplu əməliyyatın önizləməsi hazırlana bilmədi." + Environment.NewLine + Environment.NewLine + "Səbəb: " + ex.Message)
        Finally
            _bulkPreviewButton.Text = "Önizlə"
            SetBulkBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the previewed change after a detailed confirmation. A non-null preview proves the
    ''' inputs have not changed since it was made, so the request rebuilt here matches the previewed
    ''' numbers.
    ''' </summary>
    Private Async Sub BulkApply_Click(sender As Object, e As EventArgs)
        If _isBulkBusy OrElse _bulkPreview Is Nothing OrElse _bulkPreview.ChangedCount <= 0 Then Return

        Dim request As ProductBulkPriceRequest
        Try
            request = BuildBulkRequest()
        Catch ex As Exception
            ModernTaskDialog.ShowInformation(Me, "Seçim natamamdır", ex.Message)
            Return
        End Try

        Dim selectedOperation = CType(_bulkOperation.SelectedItem, ProductBulkPriceOperationOption)
        Dim valueDescription = selectedOperation.ValueCaption + ": " + request.Value.ToString("N2", AzerbaijaniCulture)
        If selectedOperation.UsesSecondaryValue AndAlso request.SecondaryValue.HasValue Then valueDescription += Environment.NewLine + selectedOperation.SecondaryValueCaption + ": " + request.SecondaryValue.Value.ToString("N2", AzerbaijaniCulture)
        Dim confirmed = ModernTaskDialog.Confirm(Me,
            "Toplu məhsul dəyişikliyini təsdiqləyin",
            "Bu toplu məhsul əməliyyatı tətbiq edilsin?" + Environment.NewLine + Environment.NewLine +
            "Əməliyyat: " + selectedOperation.Name + Environment.NewLine +
            valueDescription + Environment.NewLine +
            "Əhatə: " + DescribeBulkScope() + Environment.NewLine +
            "Dəyişəcək məhsul: " + _bulkPreview.ChangedCount.ToString("N0", AzerbaijaniCulture) + Environment.NewLine +
            DescribeBulkPreviewChange(selectedOperation.Operation, _bulkPreview) + Environment.NewLine + Environment.NewLine +
            "Bütün dəyişikliklər bir əməliyyat daxilində ediləcək; xəta olsa tam geri qaytarılacaq.",
            "Tətbiq et", "Ləğv et", ModernTaskDialogKind.Warning)
        If Not confirmed Then Return

        SetBulkBusy(True)
        _bulkApplyButton.Text = "Tətbiq olunur..."
        _bulkApplyButton.Enabled = False
        _bulkWarningLabel.Text = _bulkPreview.ChangedCount.ToString("N0", AzerbaijaniCulture) + " məhsul yenilənir: " + selectedOperation.Name
        _bulkWarningLabel.ForeColor = WarningOrange
        SetBulkStatus("Məhsullar yenilənir və dəyişiklik tarixçəsi yazılır  •  Pəncərəni bağlamayın...", WarningOrange)

        Try
            Dim result = Await Task.Run(Function() _bulkPriceService.Apply(request))
            ' The preview is dropped after applying, so repeating the same change requires a fresh
            ' preview that reflects the new stored values.
            _bulkPreview = Nothing
            _bulkApplyButton.Enabled = False
            _bulkMatchedValue.Text = result.AffectedRows.ToString("N0", AzerbaijaniCulture)
            _bulkWarningLabel.Text = "Məhsullar uğurla yeniləndi. Eyni əməliyyatı təkrar etməzdən əvvəl yenidən önizləyin."
            _bulkWarningLabel.ForeColor = SuccessGreen
            SetBulkStatus(result.AffectedRows.ToString("N0", AzerbaijaniCulture) + " məhsul uğurla yeniləndi  •  " + result.AppliedAt.ToString("dd.MM.yyyy HH:mm"), SuccessGreen)
            ModernTaskDialog.ShowSuccess(Me, "Əməliyyat tamamlandı", result.AffectedRows.ToString("N0", AzerbaijaniCulture) + " məhsul uğurla yeniləndi.")
        Catch ex As Exception
            ' On failure the preview is cleared too and Apply stays disabled, so the user must
            ' preview again before retrying.
            _bulkPreview = Nothing
            _bulkWarningLabel.Text = "Əməliyyat tamamlanmadı; heç bir yarımçıq dəyişiklik saxlanmadı."
            _bulkWarningLabel.ForeColor = Color.Firebrick
            SetBulkStatus("Əməliyyat tamamlanmadı  •  " + GetShortStatusText(ex.Message), Color.Firebrick)
            ModernTaskDialog.ShowError(Me, "Toplu qiymət əməliyyatı tamamlanmadı", "Məhsul dəyərləri dəyişdirilmədi. Əməliyyat təhlükəsiz şəkildə geri qaytarıldı." + Environment.NewLine + Environment.NewLine + "Səbəb: " + ex.Message)
        Finally
            _bulkApplyButton.Text = "Dəyişiklikləri tətbiq et"
            SetBulkBusy(False)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the selected script: read its text, rate its risk, confirm, then execute on a worker
    ''' thread. The same sqlText that was rated and confirmed is the text executed.
    ''' </summary>
    Private Async Sub RunScript_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If _isExecuting Then Return

        Dim script = GetSelectedScript()
        If script Is Nothing Then
            ModernTaskDialog.ShowInformation(Me, "Skript seçilməyib", "İcra etmək üçün siyahıdan bir skript seçin.")
            Return
        End If

        Dim sqlText As String
        Try
            sqlText = _service.ReadScript(script)
        Catch ex As Exception
            ShowError("Skript oxunmadı.", ex)
            Return
        End Try

        Dim risk As SqlTaskRiskLevel = _service.GetRiskLevel(sqlText)
        If Not ConfirmExecution(risk, script.Name) Then Return

        SetBusy(True)
        ' Busy state is set first so no second run can start; results are then cleared and the
        ' waiting message shown before the await begins.
        ClearResults()
        PresentRunningState()

        Try
            Dim result As SqlTaskExecutionResult =
                Await Task.Run(Function() _service.Execute(sqlText))

            PresentResult(result)
        Catch ex As OperationCanceledException
            PresentStoppedState("Əməliyyat istifadəçi tərəfindən dayandırıldı.")
        Catch ex As Exception
            PresentFailedState(ex)
        Finally
            ' Always unlocks the script actions, whether the run succeeded, was cancelled or
            ' failed.
            SetBusy(False)
        End Try
    End Sub
End Class
