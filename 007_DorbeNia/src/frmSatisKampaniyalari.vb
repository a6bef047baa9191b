Imports DevExpress.XtraEditors

''' <summary>
''' Shows sales campaigns in a read-only grid, filtered by search text, a status choice and optional
''' start and end dates, and lets staff create, edit, publish, stop or delete the selected one. The
''' constructor builds a four-row layout (header, filters, grid, footer with action buttons) and
''' wires the events, and the first load happens in OnShown. Every service call goes through the
''' single SatisKampaniyaService instance on a worker thread via Task.Run, wrapped in SetBusy. The
''' shared _busy flag disables the controls and makes LoadListAsync and every action handler return
''' at once, so only one operation runs at a time. Buttons are enabled from the selected row's
''' Veziyyet, each handler re-checks that rule itself, and every completed action ends by reloading
''' the list.
''' </summary>
Public NotInheritable Class frmSatisKampaniyalari
    Inherits XtraForm

    Private ReadOnly _service As SatisKampaniyaService = New SatisKampaniyaService()
    ''' <summary>
    ''' Passed unchanged to the wizard, Publish and StopCampaign; it may be Nothing.
    ''' </summary>
    Private ReadOnly _currentUserId As Integer?

    Private _searchText As TextBox
    Private _statusCombo As ComboBox
    Private _startDateCheck As CheckBox
    Private _startDate As DateTimePicker
    Private _endDateCheck As CheckBox
    Private _endDate As DateTimePicker

    Private ReadOnly _newButton As SimpleButton
    Private ReadOnly _editButton As SimpleButton
    Private ReadOnly _publishButton As SimpleButton
    Private ReadOnly _stopButton As SimpleButton
    Private ReadOnly _deleteButton As SimpleButton
    Private _refreshButton As SimpleButton
    Private ReadOnly _closeButton As SimpleButton
    Private ReadOnly _grid As DataGridView
    Private ReadOnly _statusLabel As Label
    ''' <summary>
    ''' Written only by SetBusy. It is read at the top of LoadListAsync and of each action handler,
    ''' and it also gates every action button in UpdateActionButtons.
    ''' </summary>
    Private _busy As Boolean

    Public Sub New(currentUserId As Integer?)
        _currentUserId = currentUserId
        Text = "Satış kampaniyaları"
        StartPosition = FormStartPosition.CenterParent
        ShowInTaskbar = False
        MinimizeBox = False
        MinimumSize = New Size(1180, 680)
        Size = New Size(1380, 790)
        BackColor = SatisKampaniyaUiStyle.PageBackground
        Font = New Font("Segoe UI", 10.0F)

        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 4,
            .BackColor = SatisKampaniyaUiStyle.PageBackground
        }
        ' The rows are the header (88 px), the filter strip (78 px), the grid, which takes all
        ' remaining height, and the footer (66 px).
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 88.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 78.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 66.0F))

        Dim header As Control = BuildHeader()

        Dim filters As Control = BuildFilterPanel()

        _grid = CreateGrid()
        Dim gridHost As New Panel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(22, 10, 22, 10),
            .BackColor = SatisKampaniyaUiStyle.PageBackground
        }
        gridHost.Controls.Add(_grid)

        Dim footer As New Panel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(22, 13, 22, 11),
            .BackColor = Color.White
        }
        _statusLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.5F),
            .ForeColor = SatisKampaniyaUiStyle.MutedTextColor
        }
        ' Because the flow runs right to left, the first control added sits at the far right. The
        ' order of the Add calls below therefore places Close rightmost and New leftmost.
        Dim actions As New FlowLayoutPanel() With {
            .Dock = DockStyle.Right,
            .Width = 820,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False
        }
        _closeButton = SatisKampaniyaUiStyle.CreateButton("Bağla", 100, Nothing)
        _deleteButton = SatisKampaniyaUiStyle.CreateButton("Sil", 90, SatisKampaniyaUiStyle.DangerColor)
        _stopButton = SatisKampaniyaUiStyle.CreateButton("Dayandır", 118, SatisKampaniyaUiStyle.DangerColor)
        _publishButton = SatisKampaniyaUiStyle.CreateButton("Yayımla", 110, SatisKampaniyaUiStyle.SuccessColor)
        _editButton = SatisKampaniyaUiStyle.CreateButton("Bax / dəyişdir", 142, Nothing)
        _newButton = SatisKampaniyaUiStyle.CreateButton("Yeni kampaniya", 148, SatisKampaniyaUiStyle.PrimaryColor)
        AddHandler _closeButton.Click, Sub() Close()
        AddHandler _deleteButton.Click, AddressOf DeleteClick
        AddHandler _stopButton.Click, AddressOf StopClick
        AddHandler _publishButton.Click, AddressOf PublishClick
        AddHandler _editButton.Click, AddressOf EditClick
        AddHandler _newButton.Click, AddressOf NewClick
        actions.Controls.Add(_closeButton)
        actions.Controls.Add(_deleteButton)
        actions.Controls.Add(_stopButton)
        actions.Controls.Add(_publishButton)
        actions.Controls.Add(_editButton)
        actions.Controls.Add(_newButton)
        ' Docking is laid out in reverse z-order, so the label is added first. It then fills only
        ' the space left after the right-docked actions panel.
        footer.Controls.Add(_statusLabel)
        footer.Controls.Add(actions)

        root.Controls.Add(header, 0, 0)
        root.Controls.Add(filters, 0, 1)
        root.Controls.Add(gridHost, 0, 2)
        root.Controls.Add(footer, 0, 3)
        Controls.Add(root)

        ' These handlers are attached only after the grid exists and the layout is complete.
        AddHandler _grid.CellDoubleClick, AddressOf GridDoubleClick
        AddHandler _grid.CellFormatting, AddressOf GridCellFormatting
        AddHandler _grid.SelectionChanged, AddressOf GridSelectionChanged
    End Sub

    Private Function BuildHeader() As Control
        Dim header As New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(26, 14, 26, 10)
        }
        Dim title As New Label() With {
            .Dock = DockStyle.Top,
            .Height = 34,
            .Text = "Satış kampaniyaları",
            .Font = New Font("Segoe UI", 17.0F, FontStyle.Bold),
            .ForeColor = SatisKampaniyaUiStyle.TextColor
        }
        Dim description As New Label() With {
            .Dock = DockStyle.Fill,
            .Text = "Bir məhsul eyni anda yalnız bir yayımlanmış kampaniyada iştirak edə bilər. Üst-üstə düşən ikinci kampaniya yayımlanmayacaq.",
            .Font = New Font("Segoe UI", 10.0F),
            .ForeColor = SatisKampaniyaUiStyle.MutedTextColor,
            .TextAlign = ContentAlignment.MiddleLeft
        }
        ' The Fill label is added before the Top label, so the title claims its 34 px strip first
        ' and the description takes the rest.
        header.Controls.Add(description)
        header.Controls.Add(title)
        Return header
    End Function

    Private Function BuildFilterPanel() As Control
        Dim wrapper As New Panel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(22, 12, 22, 8),
            .BackColor = SatisKampaniyaUiStyle.PageBackground
        }
        Dim filters As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 9,
            .BackColor = Color.White,
            .Padding = New Padding(12, 9, 12, 9)
        }
        ' Column order: search label, search box (the only stretching column), status label,
        ' status combo, start checkbox, start picker, end checkbox, end picker, refresh button.
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 78.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 70.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 165.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 92.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 145.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 86.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 145.0F))
        filters.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120.0F))

        _searchText = New TextBox() With {.Dock = DockStyle.Fill, .Font = New Font("Segoe UI", 10.0F), .BorderStyle = BorderStyle.FixedSingle}
        _statusCombo = New ComboBox() With {.Dock = DockStyle.Fill, .DropDownStyle = ComboBoxStyle.DropDownList, .Font = New Font("Segoe UI", 10.0F)}
        ' The item positions must match the indices in DatabaseStatusFilter. For example, index 3
        ' ("Hazırda kassada işləyənlər") maps to "Aktiv".
        _statusCombo.Items.AddRange(New Object() {
            "Hamısı",
            "Hazırlananlar (qaralama)",
            "Yayımlanıb, başlama vaxtını gözləyənlər",
            "Hazırda kassada işləyənlər",
            "Müddəti bitənlər",
            "Əl ilə dayandırılanlar"
        })
        ' This runs before the SelectedIndexChanged handler is attached below, so it does not
        ' start a load.
        _statusCombo.SelectedIndex = 0
        _startDateCheck = New CheckBox() With {.Dock = DockStyle.Fill, .Text = "Başlama", .TextAlign = ContentAlignment.MiddleLeft}
        _startDate = CreateFilterDate()
        ' A date is ignored until its checkbox is ticked, because BuildFilter sends Nothing for an
        ' unchecked date. The defaults are one month before and one month after today.
        _startDate.Enabled = False
        _startDate.Value = Date.Today.AddMonths(-1)
        _endDateCheck = New CheckBox() With {.Dock = DockStyle.Fill, .Text = "Bitmə", .TextAlign = ContentAlignment.MiddleLeft}
        _endDate = CreateFilterDate()
        _endDate.Enabled = False
        _endDate.Value = Date.Today.AddMonths(1)
        _refreshButton = SatisKampaniyaUiStyle.CreateButton("Yenilə", 104, SatisKampaniyaUiStyle.PrimaryColor)
        _refreshButton.Dock = DockStyle.Fill
        AddHandler _refreshButton.Click, Async Sub() Await LoadListAsync()
        AddHandler _startDateCheck.CheckedChanged, Sub() _startDate.Enabled = _startDateCheck.Checked
        AddHandler _endDateCheck.CheckedChanged, Sub() _endDate.Enabled = _endDateCheck.Checked
        AddHandler _searchText.KeyDown, AddressOf SearchKeyDown
        ' Changing the status reloads at once. The IsHandleCreated check keeps a change made
        ' before the form has a window from loading early, and LoadListAsync itself skips the call
        ' while busy.
        AddHandler _statusCombo.SelectedIndexChanged, Async Sub()
                                                          If IsHandleCreated Then
                                                              Await LoadListAsync()
                                                          End If
                                                      End Sub

        filters.Controls.Add(CreateFilterLabel("Axtarış"), 0, 0)
        filters.Controls.Add(_searchText, 1, 0)
        filters.Controls.Add(CreateFilterLabel("Vəziyyət"), 2, 0)
        filters.Controls.Add(_statusCombo, 3, 0)
        filters.Controls.Add(_startDateCheck, 4, 0)
        filters.Controls.Add(_startDate, 5, 0)
        filters.Controls.Add(_endDateCheck, 6, 0)
        filters.Controls.Add(_endDate, 7, 0)
        filters.Controls.Add(_refreshButton, 8, 0)
        wrapper.Controls.Add(filters)
        Return wrapper
    End Function

    Private Shared Function CreateFilterLabel(labelText As String) As Label
        Return New Label() With {
            .Dock = DockStyle.Fill,
            .Text = labelText,
            .TextAlign = ContentAlignment.MiddleLeft,
            .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
            .ForeColor = SatisKampaniyaUiStyle.TextColor
        }
    End Function

    Private Shared Function CreateFilterDate() As DateTimePicker
        Return New DateTimePicker() With {
            .Dock = DockStyle.Fill,
            .Format = DateTimePickerFormat.Custom,
            .CustomFormat = "dd.MM.yyyy",
            .Font = New Font("Segoe UI", 9.5F)
        }
    End Function

    Private Function CreateGrid() As DataGridView
        ' Columns are bound through DataPropertyName to properties of the row objects. Each
        ' column's Name equals its property name, which GridCellFormatting relies on.
        Dim grid As New DataGridView() With {.Dock = DockStyle.Fill, .ReadOnly = True}
        SatisKampaniyaUiStyle.StyleGrid(grid)
        ' The tall rows leave room for the wrapped text in the reason column.
        grid.RowTemplate.Height = 52
        grid.Columns.Add(CreateTextColumn("Ad", "Kampaniyanın adı", 240, DataGridViewAutoSizeColumnMode.None))
        grid.Columns.Add(CreateTextColumn("CariVeziyyetMelumati", "İndi nə vəziyyətdədir?", 310, DataGridViewAutoSizeColumnMode.None))
        Dim reasonColumn = CreateTextColumn("VeziyyetSebebi", "Niyə belədir və nə etmək lazımdır?", 430, DataGridViewAutoSizeColumnMode.None)
        reasonColumn.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        grid.Columns.Add(reasonColumn)
        grid.Columns.Add(CreateTextColumn("TetbiqSaheMelumati", "Hansı məhsullarda?", 210, DataGridViewAutoSizeColumnMode.None))
        grid.Columns.Add(CreateTextColumn("EndirimMelumati", "Müştəri nə qazanır?", 220, DataGridViewAutoSizeColumnMode.None))
        grid.Columns.Add(CreateTextColumn("IslemeSertleriMelumati", "Tətbiq və dayanma şərtləri", 280, DataGridViewAutoSizeColumnMode.None))
        grid.Columns.Add(CreateDateColumn("BaslamaVaxti", "Başlayır", 140))
        grid.Columns.Add(CreateDateColumn("BitmeVaxti", "Bitir", 140))
        grid.Columns.Add(CreateTextColumn("AktivGunler", "Həftənin günləri", 185, DataGridViewAutoSizeColumnMode.None))
        grid.Columns.Add(CreateTextColumn("SaatAraligi", "Günün saatları", 135, DataGridViewAutoSizeColumnMode.None))
        Return grid
    End Function

    Private Shared Function CreateTextColumn(propertyName As String, caption As String, columnWidth As Integer, Optional sizeMode As DataGridViewAutoSizeColumnMode = DataGridViewAutoSizeColumnMode.None) As DataGridViewTextBoxColumn
        Return New DataGridViewTextBoxColumn() With {
            .DataPropertyName = propertyName,
            .Name = propertyName,
            .HeaderText = caption,
            .Width = columnWidth,
            .AutoSizeMode = sizeMode
        }
    End Function

    Private Shared Function CreateDateColumn(propertyName As String, caption As String, columnWidth As Integer) As DataGridViewTextBoxColumn
        Dim column = CreateTextColumn(propertyName, caption, columnWidth, DataGridViewAutoSizeColumnMode.None)
        ' This format applies only when the bound value is a date. It shows day, month, year,
        ' hours and minutes, with no seconds.
        column.DefaultCellStyle.Format = "dd.MM.yyyy HH:mm"
        Return column
    End Function

    ''' <summary>
    ''' The search text is passed as typed, without trimming. A ticked date is cut to midnight with
    ''' .Date, and an unticked one becomes Nothing.
    ''' </summary>
    Private Function BuildFilter() As SatisKampaniyaSiyahiFiltri
        Dim filter As New SatisKampaniyaSiyahiFiltri() With {
            .Axtaris = _searchText.Text,
            .CariVeziyyet = DatabaseStatusFilter(_statusCombo.SelectedIndex),
            .BaslamaTarixi = If(_startDateCheck.Checked, _startDate.Value.Date, CType(Nothing, Date?)),
            .BitmeTarixi = If(_endDateCheck.Checked, _endDate.Value.Date, CType(Nothing, Date?))
        }
        Return filter
    End Function

    ''' <summary>
    ''' Index 0 ("Hamısı") and any other unmatched index, including -1 when nothing is selected,
    ''' return Nothing, which means no status filter.
    ''' </summary>
    Private Shared Function DatabaseStatusFilter(selectedIndex As Integer) As String
        Select Case selectedIndex
            Case 1
                Return "Qaralama"
            Case 2
                Return "Planlasdirilib"
            Case 3
                Return "Aktiv"
            Case 4
                Return "Bitib"
            Case 5
                Return "Dayandirilib"
            Case Else
                Return Nothing
        End Select
    End Function
    Private Sub GridDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        ' A RowIndex of -1 is the header row, so double-clicking a header does not open the
        ' editor.
        If e.RowIndex >= 0 Then
            EditClick(sender, EventArgs.Empty)
        End If
    End Sub

    Private Sub GridCellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs)
        ' This guards against formatting calls for rows outside the current row range.
        If e.RowIndex < 0 OrElse e.RowIndex >= _grid.Rows.Count Then Return
        ' Rows whose bound item is not a SatisKampaniyaSiyahiSetri keep their default style.
        Dim item = TryCast(_grid.Rows(e.RowIndex).DataBoundItem, SatisKampaniyaSiyahiSetri)
        If item Is Nothing Then Return

        Dim rowColor As Color
        ' Colour comes from SiyahiVeziyyeti, the list status, while the buttons use Veziyyet.
        ' Drafts, scheduled and active campaigns are green, expired ones use the warning colour,
        ' and every other value uses the danger colour.
        Select Case item.SiyahiVeziyyeti
            Case SatisKampaniyaSiyahiVeziyyeti.Aktiv, SatisKampaniyaSiyahiVeziyyeti.Planlasdirilib, SatisKampaniyaSiyahiVeziyyeti.Qaralama
                rowColor = SatisKampaniyaUiStyle.SuccessColor
            Case SatisKampaniyaSiyahiVeziyyeti.MuddetiBitib
                rowColor = SatisKampaniyaUiStyle.WarningColor
            Case Else
                rowColor = SatisKampaniyaUiStyle.DangerColor
        End Select
        e.CellStyle.BackColor = rowColor
        e.CellStyle.ForeColor = Color.White
        ' The selection colours equal the normal colours, so a selected row still shows its status
        ' colour.
        e.CellStyle.SelectionBackColor = rowColor
        e.CellStyle.SelectionForeColor = Color.White
        Dim columnName = _grid.Columns(e.ColumnIndex).Name
        ' Only the name and current-status columns borrow the header font.
        If columnName = "Ad" OrElse columnName = "CariVeziyyetMelumati" Then
            e.CellStyle.Font = _grid.ColumnHeadersDefaultCellStyle.Font
        End If
        ' Each cell in the row gets the same tooltip, combining the current status and its reason.
        ' It is rewritten on every formatting pass.
        _grid.Rows(e.RowIndex).Cells(e.ColumnIndex).ToolTipText = item.CariVeziyyetMelumati & Environment.NewLine & item.VeziyyetSebebi
    End Sub
    Private Sub GridSelectionChanged(sender As Object, e As EventArgs)
        UpdateActionButtons()
    End Sub
    Private Function SelectedCampaign() As SatisKampaniyaSiyahiSetri
        ' CurrentRow is Nothing when the grid is empty, and in that case every action reports that
        ' no campaign is selected.
        If _grid.CurrentRow Is Nothing Then Return Nothing
        Return TryCast(_grid.CurrentRow.DataBoundItem, SatisKampaniyaSiyahiSetri)
    End Function
    ''' <summary>
    ''' AndAlso short-circuits, so selected.Veziyyet is never read when nothing is selected. Publish
    ''' is allowed for any non-Aktiv state, Stop only for Aktiv, and Delete follows SilineBiler
    ''' evaluated at the current time.
    ''' </summary>
    Private Sub UpdateActionButtons()
        Dim selected = SelectedCampaign()
        Dim hasSelection = selected IsNot Nothing
        _editButton.Enabled = Not _busy AndAlso hasSelection
        _publishButton.Enabled = Not _busy AndAlso hasSelection AndAlso selected.Veziyyet <> SatisKampaniyaVeziyyeti.Aktiv
        _stopButton.Enabled = Not _busy AndAlso hasSelection AndAlso selected.Veziyyet = SatisKampaniyaVeziyyeti.Aktiv
        _deleteButton.Enabled = Not _busy AndAlso hasSelection AndAlso SatisKampaniyaQaydalari.SilineBiler(selected.Veziyyet, selected.BitmeVaxti, Date.Now)
    End Sub

    Private Sub ShowSelectionMessage()
        XtraMessageBox.Show(Me, "Əməliyyat üçün kampaniya seçin.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' All action buttons are refreshed through UpdateActionButtons at the end, because they depend
    ''' on _busy as well as on the selection. The message replaces the footer text.
    ''' </summary>
    Private Sub SetBusy(isBusy As Boolean, message As String)
        _busy = isBusy
        UseWaitCursor = isBusy
        _newButton.Enabled = Not isBusy
        _refreshButton.Enabled = Not isBusy
        _searchText.Enabled = Not isBusy
        _statusCombo.Enabled = Not isBusy
        _startDateCheck.Enabled = Not isBusy
        _endDateCheck.Enabled = Not isBusy
        _grid.Enabled = Not isBusy
        _statusLabel.Text = message
        UpdateActionButtons()
    End Sub

    Private Sub ShowError(message As String)
        XtraMessageBox.Show(Me, message, "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' The first load waits until the form is shown, so the window handle exists and the status
    ''' combo handler can run later.
    ''' </summary>
    Protected Overrides Async Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        Await LoadListAsync()
    End Sub

    Private Async Function LoadListAsync() As Task
        ' A request made during another operation is dropped rather than queued. The action
        ' handlers call SetBusy(False) before reloading, so their reloads are not lost to this
        ' check.
        If _busy Then Return
        Try
            SetBusy(True, "Kampaniyalar yüklənir...")
            ' The filter is read from the controls here on the UI thread, before the work moves to
            ' the pool thread.
            Dim filter = BuildFilter()
            Dim items = Await Task.Run(Function() _service.Siyahi(filter))
            ' If the form was closed while the query ran, the result is discarded without touching
            ' any controls.
            If IsDisposed OrElse Disposing Then Return
            _grid.DataSource = items
            _statusLabel.Text = String.Format("{0} kampaniya göstərilir. Bir məhsulda yalnız bir kampaniya işləyir.", items.Count)
            UpdateActionButtons()
        Catch ex As Exception
            If Not IsDisposed AndAlso Not Disposing Then ShowError(ex.Message)
        Finally
            ' Passing the label's own text keeps the count message after success, or the loading
            ' message after an error, instead of clearing it.
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False, _statusLabel.Text)
        End Try
    End Function

    Private Async Sub SearchKeyDown(sender As Object, e As KeyEventArgs)
        If e.KeyCode = Keys.Enter Then
            ' Suppressing the key press stops Enter from reaching the single-line text box.
            e.SuppressKeyPress = True
            Await LoadListAsync()
        End If
    End Sub

    Private Async Sub NewClick(sender As Object, e As EventArgs)
        If _busy Then Return
        ' An id of 0 opens the wizard for a new campaign. The list reloads only when the wizard
        ' returns OK, and Using disposes the wizard either way.
        Using wizard As New frmSatisKampaniyaWizard(0, _currentUserId)
            If wizard.ShowDialog(Me) = DialogResult.OK Then
                Await LoadListAsync()
            End If
        End Using
    End Sub

    Private Async Sub EditClick(sender As Object, e As EventArgs)
        If _busy Then Return
        Dim selected = SelectedCampaign()
        If selected Is Nothing Then
            ShowSelectionMessage()
            Return
        End If
        ' The Edit button stays enabled for Aktiv campaigns, so the rule that an active campaign
        ' must be stopped first is enforced here. Double-click also routes through this method.
        If selected.Veziyyet = SatisKampaniyaVeziyyeti.Aktiv Then
            XtraMessageBox.Show(Me, "Aktiv kampaniyanı dəyişmək üçün əvvəlcə dayandırın.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Using wizard As New frmSatisKampaniyaWizard(selected.Id, _currentUserId)
            If wizard.ShowDialog(Me) = DialogResult.OK Then
                Await LoadListAsync()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Publishing runs in three steps: fetch a conflict review, let the user confirm it in a
    ''' dialog, then publish. The selected row is captured before the grid is disabled.
    ''' </summary>
    Private Async Sub PublishClick(sender As Object, e As EventArgs)
        If _busy Then Return
        Dim selected = SelectedCampaign()
        If selected Is Nothing Then
            ShowSelectionMessage()
            Return
        End If
        If selected.Veziyyet = SatisKampaniyaVeziyyeti.Aktiv Then
            XtraMessageBox.Show(Me, "Bu kampaniya artıq yayımlanıb.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim review As SatisKampaniyaYayinYoxlamasi
        Try
            SetBusy(True, "Kampaniya toqquşmaları yoxlanılır...")
            review = Await Task.Run(Function() _service.GetPublishReview(selected.Id))
        Catch ex As Exception
            If Not IsDisposed AndAlso Not Disposing Then ShowError(ex.Message)
            Return
        Finally
            ' Finally also runs on the Return inside Catch, so the form is never left busy. The
            ' review is reached only when the fetch succeeded.
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False, String.Empty)
        End Try
        If IsDisposed OrElse Disposing Then Return
        ' If the user declines in the review dialog, nothing is published and the list is not
        ' reloaded.
        If Not SatisKampaniyaYayinlamaDialogu.TesdiqEt(Me, review) Then Return
        Try
            SetBusy(True, "Kampaniya yayımlanır...")
            Await Task.Run(Function() _service.Publish(selected.Id, _currentUserId))
            If IsDisposed OrElse Disposing Then Return
            XtraMessageBox.Show(Me, "Kampaniya uğurla yayımlandı.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As SatisKampaniyaMehsulToqqusmasiException
            If Not IsDisposed AndAlso Not Disposing Then XtraMessageBox.Show(Me, ex.Message, "Kampaniya yayımlanmadı", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Catch ex As Exception
            If Not IsDisposed AndAlso Not Disposing Then ShowError(ex.Message)
        Finally
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False, String.Empty)
        End Try
        If IsDisposed OrElse Disposing Then Return
        ' The list reloads after success or failure, after busy has been cleared so the guard in
        ' LoadListAsync lets it through.
        Await LoadListAsync()
    End Sub

    Private Async Sub StopClick(sender As Object, e As EventArgs)
        If _busy Then Return
        Dim selected = SelectedCampaign()
        If selected Is Nothing Then
            ShowSelectionMessage()
            Return
        End If
        ' The Stop button is already disabled for non-Aktiv rows, but the rule is checked again
        ' here in case the row changed.
        If selected.Veziyyet <> SatisKampaniyaVeziyyeti.Aktiv Then
            XtraMessageBox.Show(Me, "Yalnız yayımlanmış kampaniya dayandırıla bilər.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        ' The quoted campaign name is included so the user confirms the right campaign.
        If XtraMessageBox.Show(Me, String.Format("""{0}"" kampaniyası dayandırılsın?", selected.Ad), "Satış kampaniyaları", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Return
        Try
            SetBusy(True, "Kampaniya dayandırılır...")
            Await Task.Run(Function() _service.StopCampaign(selected.Id, _currentUserId))
            If IsDisposed OrElse Disposing Then Return
            XtraMessageBox.Show(Me, "Kampaniya dayandırıldı.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If Not IsDisposed AndAlso Not Disposing Then ShowError(ex.Message)
        Finally
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False, String.Empty)
        End Try
        If IsDisposed OrElse Disposing Then Return
        Await LoadListAsync()
    End Sub

    Private Async Sub DeleteClick(sender As Object, e As EventArgs)
        If _busy Then Return
        Dim selected = SelectedCampaign()
        If selected Is Nothing Then
            ShowSelectionMessage()
            Return
        End If
        ' The time is captured once, so SilineBiler and SilinmemeSebebi judge the same moment and
        ' the message explains exactly the decision that was made.
        Dim checkTime As Date = Date.Now
        If Not SatisKampaniyaQaydalari.SilineBiler(selected.Veziyyet, selected.BitmeVaxti, checkTime) Then
            XtraMessageBox.Show(Me, SatisKampaniyaQaydalari.SilinmemeSebebi(selected.Veziyyet, selected.BitmeVaxti, checkTime), "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If
        Dim confirmText = String.Format("""{0}"" kampaniyası və onun bütün hədəf seçimləri silinəcək." & Environment.NewLine & Environment.NewLine & "Bu əməliyyatı geri qaytarmaq mümkün deyil. Davam edilsin?", selected.Ad)
        If XtraMessageBox.Show(Me, confirmText, "Kampaniyanı sil", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then Return
        Try
            SetBusy(True, "Kampaniya silinir...")
            ' DeleteCampaign is called through a Sub lambda, so the awaited task carries no
            ' result. Any failure surfaces in the Catch below.
            Await Task.Run(Sub() _service.DeleteCampaign(selected.Id))
            If IsDisposed OrElse Disposing Then Return
            XtraMessageBox.Show(Me, "Kampaniya silindi.", "Satış kampaniyaları", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If Not IsDisposed AndAlso Not Disposing Then ShowError(ex.Message)
        Finally
            If Not IsDisposed AndAlso Not Disposing Then SetBusy(False, String.Empty)
        End Try
        If IsDisposed OrElse Disposing Then Return
        ' Reloading removes the deleted row and refreshes the states of the remaining rows.
        Await LoadListAsync()
    End Sub

End Class
