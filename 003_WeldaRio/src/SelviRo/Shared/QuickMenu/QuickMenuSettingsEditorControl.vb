Imports WeldaRio
Namespace Global.SelviRo.Shared.QuickMenu
''' <summary>
''' Edits the quick-product panel settings and its product slots, keeping a live preview grid in
''' step with every change. LoadData fills the controls and the slot list from QuickMenuDataService
''' under the _loading flag. After that, each control change rebuilds a settings object through
''' ReadSettingsFromUi and redraws the preview, but nothing is stored until SaveChanges writes the
''' settings. Slot assignments work differently: the right-click menu writes each one to the
''' database straight away and then reloads the slots. The service is created on demand from
''' ConnectionStringProvider, so that property must be set before any load, save or slot change.
''' </summary>
Public Class QuickMenuSettingsEditorControl

    ''' <summary>
    ''' Raised only by SaveChanges, after SaveSettings returns without throwing; slot assignments
    ''' and clears never raise it.
    ''' </summary>
    Public Event SettingsSaved As EventHandler

    ''' <summary>
    ''' Invoked each time a service is created, so a new connection string takes effect on the next
    ''' LoadData; if it is Nothing, CreateService throws InvalidOperationException.
    ''' </summary>
    Public Property ConnectionStringProvider As Func(Of String)

    ''' <summary>
    ''' Replaced on every LoadData; the save and slot paths create it on demand if LoadData has not
    ''' run.
    ''' </summary>
    Private _service As QuickMenuDataService
    ''' <summary>
    ''' Last slot list read from the database; settings changes reuse it for the preview, so the
    ''' grid redraws without a database round trip.
    ''' </summary>
    Private _items As List(Of QuickMenuItem)
    ''' <summary>
    ''' Slot that was right-clicked; it stays set after the menu closes because the menu item
    ''' handlers read it later.
    ''' </summary>
    Private _contextSlot As QuickMenuItem
    ''' <summary>
    ''' Set while controls are filled by code, so that SettingValueChanged and ThemeSelectionChanged
    ''' skip their redraws and do not rebuild the preview from half-applied values.
    ''' </summary>
    Private _loading As Boolean
    Private _allowProductEditing As Boolean
    ''' <summary>
    ''' Custom colours as hex. Theme changes and reset set them to empty, and RefreshColorButtons
    ''' then labels the button "Mövzudan" instead of showing a hex value.
    ''' </summary>
    Private _buttonColorHex As String = String.Empty
    Private _fontColorHex As String = String.Empty

    Public Sub New()
        DoubleBuffered = True
        BackColor = Color.FromArgb(248, 250, 252)
        _items = New List(Of QuickMenuItem)

        ' With padding 18,12,18,8, the bottom-docked action row sits at y 134–172 of the 180 px
        ' header, just below the field row, which spans y 76–132.
        Dim header As New Panel With {
            .Dock = DockStyle.Top,
            .Height = 180,
            .BackColor = Color.White,
            .Padding = New Padding(18, 12, 18, 8)
        }

        Dim titleLabel As New Label With {
            .AutoSize = True,
            .Location = New Point(18, 12),
            .Font = New Font("Segoe UI", 13, FontStyle.Bold),
            .ForeColor = Color.FromArgb(15, 23, 42),
            .Text = "Sürətli menyu ayarları"
        }
        header.Controls.Add(titleLabel)

        _enabledCheck = New CheckBox With {.AutoSize = True, .Location = New Point(22, 48), .Font = New Font("Segoe UI", 9.5, FontStyle.Bold), .Text = "Satış ekranında göstər"}
        _showPriceCheck = New CheckBox With {.AutoSize = True, .Location = New Point(215, 48), .Font = New Font("Segoe UI", 9.5), .Text = "Qiyməti göstər"}
        header.Controls.Add(_enabledCheck)
        header.Controls.Add(_showPriceCheck)

        ' Number ranges are min/max/default: rows 2–10 (default 6), columns 2–8 (default 4),
        ' button height 48–120 (72), panel width 240–640 (360). NumericUpDown throws
        ' ArgumentOutOfRangeException for a Value outside its range, so loaded settings must fall
        ' inside these limits; in LoadData such a throw lands in the catch and disables the
        ' editor.
        _positionCombo = CreateDropDown({"Sağ", "Sol"}, 90)
        _rowsNumeric = CreateNumber(2, 10, 6, 70)
        _columnsNumeric = CreateNumber(2, 8, 4, 70)
        _buttonHeightNumeric = CreateNumber(48, 120, 72, 80)
        _panelWidthNumeric = CreateNumber(240, 640, 360, 85)
        _themeCombo = CreateDropDown({"Mavi", "Yaşıl", "Tünd", "Narıncı", "Bənövşəyi"}, 120)
        _buttonColorButton = CreateColorButton()
        _fontColorButton = CreateColorButton()
        _resetColorsButton = CreateActionButton("Mövzudan", Color.FromArgb(100, 116, 139), 86)
        AddHandler _buttonColorButton.Click, AddressOf PickButtonColor
        AddHandler _fontColorButton.Click, AddressOf PickFontColor
        AddHandler _resetColorsButton.Click, AddressOf ResetCustomColors

        ' The header is not docked yet, so its width here is not final; Math.Max keeps the row at
        ' least 240 px wide, and the right anchor stretches it as the header resizes. With
        ' WrapContents off, fields that do not fit scroll horizontally.
        Dim fieldRow As New FlowLayoutPanel With {
            .Location = New Point(18, 76),
            .Size = New Size(Math.Max(240, header.ClientSize.Width - 36), 56),
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right,
            .WrapContents = False,
            .AutoScroll = True
        }
        With fieldRow.Controls
            .Add(CreateField("Mövqe", _positionCombo, 85))
            .Add(CreateField("Sətir", _rowsNumeric, 70))
            .Add(CreateField("Sütun", _columnsNumeric, 70))
            .Add(CreateField("Min. hündürlük", _buttonHeightNumeric, 120))
            .Add(CreateField("Panel eni", _panelWidthNumeric, 90))
            .Add(CreateField("Rəng mövzusu", _themeCombo, 120))
            .Add(CreateField("Düymə rəngi", _buttonColorButton, 110))
            .Add(CreateField("Yazı rəngi", _fontColorButton, 100))
            .Add(CreateField("Hazır rəng", _resetColorsButton, 90))
        End With
        header.Controls.Add(fieldRow)

        ' The three action buttons fill their table cells, and the 8 px left margin spaces them
        ' apart.
        _saveButton = CreateActionButton("Ayarları saxla", Color.FromArgb(37, 99, 235), 132)
        _saveButton.Dock = DockStyle.Fill
        _saveButton.Margin = New Padding(8, 0, 0, 0)
        AddHandler _saveButton.Click, AddressOf SaveButtonClick
        _reloadButton = CreateActionButton("Yenilə", Color.FromArgb(71, 85, 105), 132)
        _reloadButton.Dock = DockStyle.Fill
        _reloadButton.Margin = New Padding(8, 0, 0, 0)
        AddHandler _reloadButton.Click, AddressOf ReloadButtonClick
        _standardSettingsButton = CreateActionButton("Standarta qayıt", Color.FromArgb(14, 165, 233), 162)
        _standardSettingsButton.Dock = DockStyle.Fill
        _standardSettingsButton.Margin = New Padding(8, 0, 0, 0)
        AddHandler _standardSettingsButton.Click, AddressOf StandardSettingsButtonClick

        ' Status mətni açarlarla eyni səviyyədə yerləşsin və düyməyə qarşı çıxmasın;
        ' buna görə ayrı dock panel yox, vahid table-layout sətri istifadə olunur.
        _statusLabel = New Label With {
            .AutoEllipsis = True,
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0),
            .Font = New Font("Segoe UI", 9),
            .ForeColor = Color.FromArgb(71, 85, 105),
            .TextAlign = ContentAlignment.MiddleLeft
        }
        Dim actionRow As New TableLayoutPanel With {
            .Dock = DockStyle.Bottom,
            .Height = 38,
            .ColumnCount = 4,
            .RowCount = 1,
            .Margin = New Padding(0),
            .Padding = New Padding(0),
            .BackColor = Color.White
        }
        ' The status label takes whatever width is left after 170+140+140 = 450 px. For example, a
        ' 900 px header minus 36 px of padding leaves 414 px, and longer messages end in an
        ' ellipsis.
        actionRow.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        actionRow.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 170))
        actionRow.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140))
        actionRow.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140))
        actionRow.RowStyles.Add(New RowStyle(SizeType.Percent, 100))
        actionRow.Controls.Add(_statusLabel, 0, 0)
        actionRow.Controls.Add(_standardSettingsButton, 1, 0)
        actionRow.Controls.Add(_saveButton, 2, 0)
        actionRow.Controls.Add(_reloadButton, 3, 0)
        header.Controls.Add(actionRow)

        ' ShowEmptySlots draws unassigned slots so they can be right-clicked. SelectionEnabled is
        ' overridden at the end of the constructor by AllowProductEditing.
        _preview = New QuickMenuGridControl With {.Dock = DockStyle.Fill, .PreviewMode = True, .SelectionEnabled = True, .ShowEmptySlots = True}
        AddHandler _preview.SlotSelected, AddressOf PreviewSlotSelected
        AddHandler _preview.SlotContextRequested, AddressOf PreviewSlotContextRequested
        _changeSlotMenuItem = New ToolStripMenuItem("Məhsul seç / dəyişdir...")
        _clearSlotMenuItem = New ToolStripMenuItem("Xananı təmizlə")
        ' Not attached as the preview's ContextMenuStrip; it is shown by hand only for a real slot
        ' while editing is allowed. It is not in Controls, so Dispose releases it explicitly.
        _slotContextMenu = New ContextMenuStrip With {.Font = New Font("Segoe UI", 9.5)}
        _slotContextMenu.ShowImageMargin = False
        _slotContextMenu.Items.Add(_changeSlotMenuItem)
        _slotContextMenu.Items.Add(New ToolStripSeparator())
        _slotContextMenu.Items.Add(_clearSlotMenuItem)
        AddHandler _changeSlotMenuItem.Click, AddressOf ChangeContextSlotProduct
        AddHandler _clearSlotMenuItem.Click, AddressOf ClearContextSlotProduct
        ' WinForms docks controls from the last added to the first. Adding the header last makes
        ' it claim the top, and the Fill preview then takes the remaining area.
        Controls.Add(_preview)
        Controls.Add(header)

        ' Handlers are attached after CreateNumber and CreateDropDown have set initial values, so
        ' building the control fires no preview updates. The theme combo has its own handler
        ' because a theme change also discards custom colours.
        AddHandler _enabledCheck.CheckedChanged, AddressOf SettingValueChanged
        AddHandler _showPriceCheck.CheckedChanged, AddressOf SettingValueChanged
        AddHandler _positionCombo.SelectedIndexChanged, AddressOf SettingValueChanged
        AddHandler _rowsNumeric.ValueChanged, AddressOf SettingValueChanged
        AddHandler _columnsNumeric.ValueChanged, AddressOf SettingValueChanged
        AddHandler _buttonHeightNumeric.ValueChanged, AddressOf SettingValueChanged
        AddHandler _panelWidthNumeric.ValueChanged, AddressOf SettingValueChanged
        AddHandler _themeCombo.SelectedIndexChanged, AddressOf ThemeSelectionChanged
        ' Product editing starts off; the host must turn it on before slots can be changed.
        AllowProductEditing = False
    End Sub

    ''' <summary>
    ''' Also switches preview selection. PreviewSlotContextRequested checks this value, so turning
    ''' it off disables the slot menu as well.
    ''' </summary>
    Public Property AllowProductEditing As Boolean
        Get
            Return _allowProductEditing
        End Get
        Set(value As Boolean)
            _allowProductEditing = value
            _preview.SelectionEnabled = value
        End Set
    End Property

    ''' <summary>
    ''' _loading stays True for the whole method, and Finally clears it even on the early Return or
    ''' on an exception.
    ''' </summary>
    Public Sub LoadData()
        Try
            _loading = True
            _service = CreateService()

            Dim failureMessage As String = Nothing
            ' On a schema failure the controls are disabled, but the reload button is not, so the
            ' user can retry. The preview then shows legacy-compatible defaults with no slots.
            If Not _service.IsSchemaReady(failureMessage) Then
                SetEditorEnabled(False)
                _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
                _statusLabel.Text = failureMessage
                _preview.ApplyData(QuickMenuSettings.LegacyCompatibleDefaults(), New List(Of QuickMenuItem))
                Return
            End If

            SetEditorEnabled(True)

            ' Settings go into the controls before the slots load, and the preview then receives
            ' the same normalized settings object.
            Dim settings = _service.LoadSettings()
            ApplySettingsToUi(settings)
            _items = _service.LoadSlots()
            _preview.ApplyData(settings, _items)

            _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
            _statusLabel.Text = If(settings.Enabled,
                "Panel aktivdir. Dəyişiklik satış ekranı yenidən açılanda görünəcək.",
                "Panel passivdir; köhnə F12 menyusu işləməyə davam edir.")
        Catch ex As Exception
            SetEditorEnabled(False)
            _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
            _statusLabel.Text = "Ayarlar yüklənmədi: " & ex.Message
        Finally
            _loading = False
        End Try
    End Sub

    ''' <summary>
    ''' Writes only the panel settings, because slots are stored as they are edited. Exceptions pass
    ''' to the caller, and SaveButtonClick turns them into a status message.
    ''' </summary>
    Public Sub SaveChanges()
        If _service Is Nothing Then _service = CreateService()
        Dim settings = ReadSettingsFromUi()
        _service.SaveSettings(settings)
        _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
        _statusLabel.Text = "Sürətli menyu ayarları saxlanıldı."
        RaiseEvent SettingsSaved(Me, EventArgs.Empty)
    End Sub

    Private Function CreateService() As QuickMenuDataService
        If ConnectionStringProvider Is Nothing Then
            Throw New InvalidOperationException("Verilənlər bazası bağlantısı təyin edilməyib.")
        End If
        Return New QuickMenuDataService(ConnectionStringProvider.Invoke())
    End Function

    ''' <summary>
    ''' Normalize runs on the caller's object, so LoadData's preview sees the normalized values too.
    ''' Any position other than "Sol" selects "Sağ".
    ''' </summary>
    Private Sub ApplySettingsToUi(settings As QuickMenuSettings)
        settings.Normalize()
        _enabledCheck.Checked = settings.Enabled
        _showPriceCheck.Checked = settings.ShowPrice
        _positionCombo.SelectedItem = If(settings.Position = "Sol", "Sol", "Sağ")
        _rowsNumeric.Value = settings.RowCount
        _columnsNumeric.Value = settings.ColumnCount
        _buttonHeightNumeric.Value = settings.ButtonHeight
        _panelWidthNumeric.Value = settings.PanelWidth
        _themeCombo.SelectedItem = DisplayTheme(settings.ThemeKey)
        _buttonColorHex = settings.ButtonColorHex
        _fontColorHex = settings.FontColorHex
        RefreshColorButtons(settings)
    End Sub

    ''' <summary>
    ''' Both the preview and the save read settings from here, so the preview shows exactly what
    ''' would be stored. Left is stored as "Sol", and anything else as "Sag". The theme name is
    ''' converted back to its storage key.
    ''' </summary>
    Private Function ReadSettingsFromUi() As QuickMenuSettings
        Dim settings As New QuickMenuSettings With {
            .Enabled = _enabledCheck.Checked,
            .ShowPrice = _showPriceCheck.Checked,
            .Position = If(Convert.ToString(_positionCombo.SelectedItem) = "Sol", "Sol", "Sag"),
            .RowCount = CInt(_rowsNumeric.Value),
            .ColumnCount = CInt(_columnsNumeric.Value),
            .ButtonHeight = CInt(_buttonHeightNumeric.Value),
            .PanelWidth = CInt(_panelWidthNumeric.Value),
            .ThemeKey = StorageTheme(Convert.ToString(_themeCombo.SelectedItem)),
            .ButtonColorHex = _buttonColorHex,
            .FontColorHex = _fontColorHex
        }
        settings.Normalize()
        Return settings
    End Function

    Private Sub SaveButtonClick(sender As Object, e As EventArgs)
        Try
            SaveChanges()
        Catch ex As Exception
            _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
            _statusLabel.Text = "Ayarlar saxlanmadı: " & ex.Message
        End Try
    End Sub

    Private Sub ReloadButtonClick(sender As Object, e As EventArgs)
        LoadData()
    End Sub

    ''' <summary>
    ''' Only the controls and preview change; nothing is written and the slots are untouched.
    ''' _loading makes the many control updates produce a single preview redraw afterwards.
    ''' </summary>
    Private Sub StandardSettingsButtonClick(sender As Object, e As EventArgs)
        _loading = True
        Try
            ApplySettingsToUi(QuickMenuSettings.StandardDefaults())
        Finally
            _loading = False
        End Try
        _preview.ApplyData(ReadSettingsFromUi(), _items)
        _statusLabel.ForeColor = Color.FromArgb(2, 132, 199)
        _statusLabel.Text = "Standart ayarlar önizləməyə tətbiq edildi. Saxlamaq üçün Ayarları saxla düyməsinə basın."
    End Sub

    ''' <summary>
    ''' Redraws the preview only; the database changes only through the save button.
    ''' </summary>
    Private Sub SettingValueChanged(sender As Object, e As EventArgs)
        If _loading Then Return
        _preview.ApplyData(ReadSettingsFromUi(), _items)
        _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
        _statusLabel.Text = "Önizləmə yeniləndi. Bazaya yazmaq üçün Ayarları saxla düyməsinə basın."
    End Sub

    ''' <summary>
    ''' Clearing the custom colours lets the new theme's palette show. The colour buttons are
    ''' refreshed before the shared preview update.
    ''' </summary>
    Private Sub ThemeSelectionChanged(sender As Object, e As EventArgs)
        If _loading Then Return
        _buttonColorHex = String.Empty
        _fontColorHex = String.Empty
        RefreshColorButtons(ReadSettingsFromUi())
        SettingValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' The dialog opens on the current effective colour, custom or from the theme. Cancel returns
    ''' inside Using, so the dialog is still disposed and nothing changes.
    ''' </summary>
    Private Sub PickButtonColor(sender As Object, e As EventArgs)
        Dim current = ReadSettingsFromUi()
        Dim palette = QuickMenuThemePalette.Resolve(current)
        Using dialog As New ColorDialog With {.AnyColor = True, .FullOpen = True, .Color = palette.ButtonBackColor}
            If dialog.ShowDialog(FindForm()) <> DialogResult.OK Then Return
            _buttonColorHex = QuickMenuColorUtility.ToHex(dialog.Color)
        End Using
        RefreshColorButtons(ReadSettingsFromUi())
        SettingValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Same flow as PickButtonColor, but for the text colour.
    ''' </summary>
    Private Sub PickFontColor(sender As Object, e As EventArgs)
        Dim current = ReadSettingsFromUi()
        Dim palette = QuickMenuThemePalette.Resolve(current)
        Using dialog As New ColorDialog With {.AnyColor = True, .FullOpen = True, .Color = palette.ButtonForeColor}
            If dialog.ShowDialog(FindForm()) <> DialogResult.OK Then Return
            _fontColorHex = QuickMenuColorUtility.ToHex(dialog.Color)
        End Using
        RefreshColorButtons(ReadSettingsFromUi())
        SettingValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Returns both colours to the theme palette, then refreshes the buttons and the preview.
    ''' </summary>
    Private Sub ResetCustomColors(sender As Object, e As EventArgs)
        _buttonColorHex = String.Empty
        _fontColorHex = String.Empty
        RefreshColorButtons(ReadSettingsFromUi())
        SettingValueChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Each button is painted with its effective colour and labelled either with the custom hex
    ''' value or with "Mövzudan".
    ''' </summary>
    Private Sub RefreshColorButtons(settings As QuickMenuSettings)
        Dim palette = QuickMenuThemePalette.Resolve(settings)
        ApplyColorButton(_buttonColorButton, palette.ButtonBackColor, If(String.IsNullOrEmpty(settings.ButtonColorHex), "Mövzudan", settings.ButtonColorHex))
        ApplyColorButton(_fontColorButton, palette.ButtonForeColor, If(String.IsNullOrEmpty(settings.FontColorHex), "Mövzudan", settings.FontColorHex))
    End Sub

    ''' <summary>
    ''' ContrastingText picks a label colour that stays readable on the chosen background.
    ''' </summary>
    Private Shared Sub ApplyColorButton(button As Button, selectedColor As Color, textValue As String)
        button.BackColor = selectedColor
        button.ForeColor = QuickMenuColorUtility.ContrastingText(selectedColor)
        button.Text = textValue
    End Sub

    ''' <summary>
    ''' Settings come from the controls, not the database, so reloading slots keeps unsaved setting
    ''' edits in the preview. The slot that was edited is reselected afterwards.
    ''' </summary>
    Private Sub ReloadItems(selectedSlotId As Integer)
        _items = _service.LoadSlots()
        _preview.ApplyData(ReadSettingsFromUi(), _items)
        _preview.SelectSlot(selectedSlotId)
    End Sub

    Private Sub PreviewSlotSelected(sender As Object, e As QuickMenuItemEventArgs)
        _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
        _statusLabel.Text = e.Item.SlotId.ToString() & "-ci xana seçildi. Sağ kliklə məhsul əlavə edə və ya dəyişə bilərsiniz."
    End Sub

    ''' <summary>
    ''' Menu text depends on whether the slot already has a product, and clearing is disabled for
    ''' empty slots. Cursor.Position is in screen coordinates, so it is converted to preview
    ''' coordinates for Show.
    ''' </summary>
    Private Sub PreviewSlotContextRequested(sender As Object, e As QuickMenuItemEventArgs)
        If Not AllowProductEditing OrElse e Is Nothing OrElse e.Item Is Nothing Then Return
        _contextSlot = e.Item
        _changeSlotMenuItem.Text = If(e.Item.IsAssigned, "Məhsulu dəyişdir...", "Məhsul əlavə et...")
        _clearSlotMenuItem.Enabled = e.Item.IsAssigned
        _slotContextMenu.Show(_preview, _preview.PointToClient(Cursor.Position))
    End Sub

    ''' <summary>
    ''' The picker receives the service and the slot's current product name. Cancel, or OK with no
    ''' product, leaves the slot unchanged. Errors from CreateService, the picker or the database
    ''' write all end in the catch.
    ''' </summary>
    Private Sub ChangeContextSlotProduct(sender As Object, e As EventArgs)
        If _contextSlot Is Nothing Then Return
        Try
            If _service Is Nothing Then _service = CreateService()
            Dim slotId = _contextSlot.SlotId
            Using picker As New QuickMenuProductPickerForm(_service, slotId, If(_contextSlot.IsAssigned, _contextSlot.ProductName, String.Empty))
                If picker.ShowDialog(FindForm()) <> DialogResult.OK OrElse picker.SelectedProduct Is Nothing Then Return
                AssignProductToSlot(slotId, picker.SelectedProduct)
            End Using
        Catch ex As Exception
            _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
            _statusLabel.Text = "Məhsul əlavə edilmədi: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Checked again because the handler can run apart from the menu state. Nothing is cleared
    ''' unless the user confirms.
    ''' </summary>
    Private Sub ClearContextSlotProduct(sender As Object, e As EventArgs)
        If _contextSlot Is Nothing OrElse Not _contextSlot.IsAssigned Then Return
        Dim slotId = _contextSlot.SlotId
        Dim message = slotId.ToString() & "-ci xanadakı «" & _contextSlot.ProductName & "» məhsulu sürətli menyudan silinsin?"
        If Not QuickMenuDialogs.Confirm(FindForm(), "Xananı təmizlə", message) Then Return

        Try
            ClearProductSlot(slotId)
        Catch ex As Exception
            _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
            _statusLabel.Text = "Xana təmizlənmədi: " & ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Written to the database at once, independent of the save button, and the slots are then
    ''' reloaded so the preview shows the stored state.
    ''' </summary>
    Private Sub AssignProductToSlot(slotId As Integer, product As QuickMenuProduct)
        If _service Is Nothing Then _service = CreateService()
        _service.AssignProduct(slotId, product)
        ReloadItems(slotId)
        _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
        _statusLabel.Text = product.ProductName & " — " & slotId.ToString() & "-ci xanaya əlavə edildi."
    End Sub

    ''' <summary>
    ''' Cleared in the database at once, then the slots are reloaded, as with assignment.
    ''' </summary>
    Private Sub ClearProductSlot(slotId As Integer)
        If _service Is Nothing Then _service = CreateService()
        _service.ClearSlot(slotId)
        ReloadItems(slotId)
        _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
        _statusLabel.Text = slotId.ToString() & "-ci xana təmizləndi."
    End Sub

    ''' <summary>
    ''' The reload button is left out, so a failed load can always be retried.
    ''' </summary>
    Private Sub SetEditorEnabled(enabled As Boolean)
        _enabledCheck.Enabled = enabled
        _showPriceCheck.Enabled = enabled
        _positionCombo.Enabled = enabled
        _rowsNumeric.Enabled = enabled
        _columnsNumeric.Enabled = enabled
        _buttonHeightNumeric.Enabled = enabled
        _panelWidthNumeric.Enabled = enabled
        _themeCombo.Enabled = enabled
        _buttonColorButton.Enabled = enabled
        _fontColorButton.Enabled = enabled
        _resetColorsButton.Enabled = enabled
        _standardSettingsButton.Enabled = enabled
        _saveButton.Enabled = enabled
        _preview.Enabled = enabled
    End Sub

    ''' <summary>
    ''' Only two themes have different storage keys, which are written without their special
    ''' letters. For example, "Tund" is shown as "Tünd", while "Mavi" passes through unchanged in
    ''' both directions.
    ''' </summary>
    Private Shared Function DisplayTheme(storageValue As String) As String
        Select Case storageValue
            Case "Yasil" : Return "Yaşıl"
            Case "Tund" : Return "Tünd"
            Case Else : Return storageValue
        End Select
    End Function

    ''' <summary>
    ''' Reverse of DisplayTheme, so a theme round-trips: "Yaşıl" is stored as "Yasil" and shown
    ''' again as "Yaşıl".
    ''' </summary>
    Private Shared Function StorageTheme(displayValue As String) As String
        Select Case displayValue
            Case "Yaşıl" : Return "Yasil"
            Case "Tünd" : Return "Tund"
            Case Else : Return displayValue
        End Select
    End Function


    ''' <summary>
    ''' Wrapper is 54 px tall: a 20 px label docked top and a 28 px control docked bottom, with a 6
    ''' px gap between them. Docking stretches the control to fieldWidth, replacing the width it was
    ''' created with.
    ''' </summary>
    Private Shared Function CreateField(labelText As String, fieldControl As Control, fieldWidth As Integer) As Control
        Dim wrapper As New Panel With {.Width = fieldWidth, .Height = 54, .Margin = New Padding(0, 0, 10, 0)}
        Dim label As New Label With {.Dock = DockStyle.Top, .Height = 20, .Font = New Font("Segoe UI", 8.5), .ForeColor = Color.FromArgb(71, 85, 105), .Text = labelText}
        fieldControl.Dock = DockStyle.Bottom
        fieldControl.Height = 28
        wrapper.Controls.Add(fieldControl)
        wrapper.Controls.Add(label)
        Return wrapper
    End Function

    ''' <summary>
    ''' DropDownList allows only the listed values, and preselecting the first item means
    ''' SelectedItem starts with a value.
    ''' </summary>
    Private Shared Function CreateDropDown(values As String(), width As Integer) As ComboBox
        Dim combo As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = width, .Font = New Font("Segoe UI", 9)}
        combo.Items.AddRange(values)
        If combo.Items.Count > 0 Then combo.SelectedIndex = 0
        Return combo
    End Function

    Private Shared Function CreateNumber(minimum As Integer, maximum As Integer, defaultValue As Integer, width As Integer) As NumericUpDown
        ' The initializer runs in the order written. Minimum and Maximum are set before Value, so
        ' defaults such as 360 do not exceed the default maximum of 100.
        Dim numeric As New NumericUpDown With {.Minimum = minimum, .Maximum = maximum, .Value = defaultValue, .Width = width, .Font = New Font("Segoe UI", 9), .TextAlign = HorizontalAlignment.Center}
        Return numeric
    End Function

    ''' <summary>
    ''' Starts with the "Mövzudan" label; RefreshColorButtons sets the real colour and text once
    ''' settings are applied.
    ''' </summary>
    Private Shared Function CreateColorButton() As Button
        Dim button As New Button With {
            .FlatStyle = FlatStyle.Flat,
            .BackColor = Color.FromArgb(37, 99, 235),
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 8.5, FontStyle.Bold),
            .Text = "Mövzudan",
            .Cursor = Cursors.Hand,
            .UseVisualStyleBackColor = False
        }
        button.FlatAppearance.BorderColor = Color.FromArgb(203, 213, 225)
        button.FlatAppearance.BorderSize = 1
        Return button
    End Function

    Private Shared Function CreateActionButton(textValue As String, colorValue As Color, width As Integer) As Button
        Return QuickMenuUiFactory.CreateActionButton(textValue, colorValue, width)
    End Function

End Class
End Namespace
