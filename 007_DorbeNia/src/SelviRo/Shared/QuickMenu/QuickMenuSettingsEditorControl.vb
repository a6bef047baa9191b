Imports DorbeNia
#Region "Imports"
Imports System.Drawing
Imports System.Windows.Forms
#End Region

Namespace Global.SelviRo.Shared.QuickMenu

    Public Class QuickMenuSettingsEditorControl

#Region "Fields"
        ''' <summary>
        ''' Created by CreateService. LoadData always replaces it with a new instance; the save and
        ''' slot-editing paths create one only when it is still Nothing.
        ''' </summary>
        Private _service As QuickMenuDataService
        ''' <summary>
        ''' Slot list last read from the service. Every preview refresh passes it in with the
        ''' settings, so product assignments stay visible while layout values change. It stays empty
        ''' until LoadData succeeds, and a failed schema check leaves the previous list in place.
        ''' </summary>
        Private _items As List(Of QuickMenuItem)
        ''' <summary>
        ''' Slot most recently right-clicked in the preview. The context-menu handlers read it after
        ''' the menu closes. It is never reset, so it keeps pointing at the old object even after
        ''' ReloadItems replaces _items.
        ''' </summary>
        Private _contextSlot As QuickMenuItem
        ''' <summary>
        ''' True while code fills the controls itself. SettingValueChanged and ThemeSelectionChanged
        ''' return early during that time, so loading does not refresh the preview once per control
        ''' and does not wipe the custom colours.
        ''' </summary>
        Private _loading As Boolean
        Private _allowProductEditing As Boolean
        ''' <summary>
        ''' An empty string means "use the theme palette colour". Otherwise it holds a hex value
        ''' produced by QuickMenuColorUtility.ToHex from the colour dialog. _fontColorHex follows
        ''' the same rule.
        ''' </summary>
        Private _buttonColorHex As String = String.Empty
        Private _fontColorHex As String = String.Empty
#End Region

#Region "Properties"
        ''' <summary>
        ''' Must be set before LoadData, SaveChanges or any slot edit, or CreateService throws
        ''' InvalidOperationException. It is invoked each time a service is created, so the
        ''' connection string is read fresh on every reload.
        ''' </summary>
        Public Property ConnectionStringProvider As Func(Of String)

        ''' <summary>
        ''' When False, the preview does not allow selection and the right-click menu never opens,
        ''' so no slot can be assigned or cleared. The constructor ends with this set to False.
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
#End Region

#Region "Constructor"
        ''' <summary>
        ''' Builds the whole layout in code. The ReadOnly control fields can be assigned only here.
        ''' </summary>
        Public Sub New()
            DoubleBuffered = True
            BackColor = Color.FromArgb(248, 250, 252)
            _items = New List(Of QuickMenuItem)()

            ' Fixed-height top band holding the title, the check boxes, the row of settings fields
            ' and the footer with the status text and buttons.
            Dim header As New Panel() With {
                .Dock = DockStyle.Top,
                .Height = 180,
                .BackColor = Color.White,
                .Padding = New Padding(18, 12, 18, 8)
            }

            Dim titleLabel As New Label() With {
                .AutoSize = True,
                .Location = New Point(18, 12),
                .Font = New Font("Segoe UI", 13.0F, FontStyle.Bold),
                .ForeColor = Color.FromArgb(15, 23, 42),
                .Text = "Sürətli menyu ayarları"
            }
            header.Controls.Add(titleLabel)

            _enabledCheck = New CheckBox() With {
                .AutoSize = True,
                .Location = New Point(22, 48),
                .Font = New Font("Segoe UI", 9.5F, FontStyle.Bold),
                .Text = "Satış ekranında göstər"
            }

            _showPriceCheck = New CheckBox() With {
                .AutoSize = True,
                .Location = New Point(215, 48),
                .Font = New Font("Segoe UI", 9.5F),
                .Text = "Qiyməti göstər"
            }

            header.Controls.Add(_enabledCheck)
            header.Controls.Add(_showPriceCheck)

            ' Each NumericUpDown gets (minimum, maximum, default, width): rows 2–10 default 6,
            ' columns 2–8 default 4, height 48–120 default 72, width 240–640 default 360. Any
            ' value assigned later must fall inside these ranges, because NumericUpDown throws
            ' ArgumentOutOfRangeException otherwise.
            _positionCombo = CreateDropDown({"Sağ", "Sol"}, 90)
            _rowsNumeric = CreateNumber(2, 10, 6, 70)
            _columnsNumeric = CreateNumber(2, 8, 4, 70)
            _buttonHeightNumeric = CreateNumber(48, 120, 72, 80)
            _panelWidthNumeric = CreateNumber(240, 640, 360, 85)
            ' Display names shown to staff. Two of them differ from the stored keys and are
            ' translated by DisplayTheme and StorageTheme.
            _themeCombo = CreateDropDown({"Mavi", "Yaşıl", "Tünd", "Narıncı", "Bənövşəyi"}, 120)
            _buttonColorButton = CreateColorButton()
            _fontColorButton = CreateColorButton()
            _resetColorsButton = CreateActionButton("Mövzudan", Color.FromArgb(100, 116, 139), 86)
            AddHandler _buttonColorButton.Click, AddressOf PickButtonColor
            AddHandler _fontColorButton.Click, AddressOf PickFontColor
            AddHandler _resetColorsButton.Click, AddressOf ResetCustomColors

            ' Lays the fields out in one row that does not wrap and scrolls sideways when they
            ' overflow. The header has not been docked yet, so its client width is still the Panel
            ' default of 200. That gives 200 − 36 = 164, which Math.Max raises to 240. The right
            ' anchor then stretches the row as the header widens.
            Dim settingsGrid As New FlowLayoutPanel() With {
                .Location = New Point(18, 76),
                .Size = New Size(Math.Max(240, header.ClientSize.Width - 36), 56),
                .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right,
                .WrapContents = False,
                .AutoScroll = True
            }
            settingsGrid.Controls.Add(CreateField("Mövqe", _positionCombo, 85))
            settingsGrid.Controls.Add(CreateField("Sətir", _rowsNumeric, 70))
            settingsGrid.Controls.Add(CreateField("Sütun", _columnsNumeric, 70))
            settingsGrid.Controls.Add(CreateField("Min. hündürlük", _buttonHeightNumeric, 120))
            settingsGrid.Controls.Add(CreateField("Panel eni", _panelWidthNumeric, 90))
            settingsGrid.Controls.Add(CreateField("Rəng mövzusu", _themeCombo, 120))
            settingsGrid.Controls.Add(CreateField("Düymə rəngi", _buttonColorButton, 110))
            settingsGrid.Controls.Add(CreateField("Yazı rəngi", _fontColorButton, 100))
            settingsGrid.Controls.Add(CreateField("Hazır rəng", _resetColorsButton, 90))
            header.Controls.Add(settingsGrid)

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

            _statusLabel = New Label() With {
                .AutoEllipsis = True,
                .Dock = DockStyle.Fill,
                .Margin = New Padding(0),
                .Font = New Font("Segoe UI", 9.0F),
                .ForeColor = Color.FromArgb(71, 85, 105),
                .TextAlign = ContentAlignment.MiddleLeft
            }

            ' The status label takes the remaining width as a 100% column. The three buttons get
            ' fixed columns of 170, 140 and 140 pixels. The footer docks to the bottom of the
            ' header band.
            Dim footerPanel As New TableLayoutPanel() With {
                .Dock = DockStyle.Bottom,
                .Height = 38,
                .ColumnCount = 4,
                .RowCount = 1,
                .Margin = New Padding(0),
                .Padding = New Padding(0),
                .BackColor = Color.White
            }
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 170.0F))
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140.0F))
            footerPanel.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140.0F))
            footerPanel.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
            footerPanel.Controls.Add(_statusLabel, 0, 0)
            footerPanel.Controls.Add(_standardSettingsButton, 1, 0)
            footerPanel.Controls.Add(_saveButton, 2, 0)
            footerPanel.Controls.Add(_reloadButton, 3, 0)
            header.Controls.Add(footerPanel)

            ' Runs in preview mode with empty slots shown, so staff can see and right-click slots
            ' that hold no product.
            _preview = New QuickMenuGridControl() With {
                .Dock = DockStyle.Fill,
                .PreviewMode = True,
                .SelectionEnabled = True,
                .ShowEmptySlots = True
            }
            AddHandler _preview.SlotSelected, AddressOf PreviewSlotSelected
            AddHandler _preview.SlotContextRequested, AddressOf PreviewSlotContextRequested

            ' The menu is not part of Controls, which is why Dispose releases it explicitly.
            _changeSlotMenuItem = New ToolStripMenuItem("Məhsul seç / dəyişdir...")
            _clearSlotMenuItem = New ToolStripMenuItem("Xananı təmizlə")
            _slotContextMenu = New ContextMenuStrip() With {.Font = New Font("Segoe UI", 9.5F), .ShowImageMargin = False}
            _slotContextMenu.Items.Add(_changeSlotMenuItem)
            _slotContextMenu.Items.Add(New ToolStripSeparator())
            _slotContextMenu.Items.Add(_clearSlotMenuItem)
            AddHandler _changeSlotMenuItem.Click, AddressOf ChangeContextSlotProduct
            AddHandler _clearSlotMenuItem.Click, AddressOf ClearContextSlotProduct

            ' The preview is added before the header so that docking lays out the header at the
            ' top first. The Fill-docked preview then takes only the space left below it.
            Controls.Add(_preview)
            Controls.Add(header)

            ' Handlers are attached only after CreateNumber and CreateDropDown have set their
            ' starting values, so building the control raises no change events.
            AddHandler _enabledCheck.CheckedChanged, AddressOf SettingValueChanged
            AddHandler _showPriceCheck.CheckedChanged, AddressOf SettingValueChanged
            AddHandler _positionCombo.SelectedIndexChanged, AddressOf SettingValueChanged
            AddHandler _rowsNumeric.ValueChanged, AddressOf SettingValueChanged
            AddHandler _columnsNumeric.ValueChanged, AddressOf SettingValueChanged
            AddHandler _buttonHeightNumeric.ValueChanged, AddressOf SettingValueChanged
            AddHandler _panelWidthNumeric.ValueChanged, AddressOf SettingValueChanged
            ' A theme change goes through ThemeSelectionChanged, which discards the custom colours
            ' before refreshing the preview.
            AddHandler _themeCombo.SelectedIndexChanged, AddressOf ThemeSelectionChanged

            ' Set last because the setter touches _preview, which must already exist.
            AllowProductEditing = False
        End Sub
#End Region

#Region "Events"
        ''' <summary>
        ''' Raised only after SaveSettings has returned without throwing.
        ''' </summary>
        Public Event SettingsSaved As EventHandler
#End Region

#Region "Functions"
        ''' <summary>
        ''' Always creates a new service. If the schema is not ready, it disables the editor, shows
        ''' the returned reason in red and previews legacy-compatible defaults with no slots.
        ''' Otherwise it fills the controls, loads the slots and previews both. _loading covers the
        ''' whole run and is reset in Finally even on error.
        ''' </summary>
        Public Sub LoadData()
            Try
                _loading = True
                _service = CreateService()

                Dim reason As String = Nothing
                If Not _service.IsSchemaReady(reason) Then
                    SetEditorEnabled(False)
                    _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
                    _statusLabel.Text = reason
                    ' The preview gets an empty list here, but _items itself is left unchanged.
                    _preview.ApplyData(QuickMenuSettings.LegacyCompatibleDefaults(), New List(Of QuickMenuItem)())
                    Return
                End If

                SetEditorEnabled(True)

                Dim settingsValue As QuickMenuSettings = _service.LoadSettings()
                ' The controls are filled before the slots are read. If LoadSlots throws, the new
                ' settings stay on screen while the Catch block disables the editor.
                ApplySettingsToUi(settingsValue)
                _items = _service.LoadSlots()
                _preview.ApplyData(settingsValue, _items)
                _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
                ' The status message depends on whether the loaded settings have the panel
                ' enabled.
                _statusLabel.Text = If(settingsValue.Enabled, "Panel aktivdir. Dəyişiklik satış ekranı yenidən açılanda görünəcək.", "Panel passivdir; köhnə F12 menyusu işləməyə davam edir.")
            Catch ex As Exception
                ' SetEditorEnabled does not touch the reload button, so staff can retry after a
                ' failure.
                SetEditorEnabled(False)
                _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
                _statusLabel.Text = "Ayarlar yüklənmədi: " & ex.Message
            Finally
                _loading = False
            End Try
        End Sub

        ''' <summary>
        ''' Writes only the settings. Slot assignments are stored as soon as they are made, by
        ''' AssignProductToSlot and ClearProductSlot. This method does not catch exceptions:
        ''' SaveButtonClick does that, so any other caller must handle them itself.
        ''' </summary>
        Public Sub SaveChanges()
            If _service Is Nothing Then _service = CreateService()

            ' The values come from the controls, not from what was loaded, so unsaved preview
            ' changes are what get stored.
            Dim settingsValue As QuickMenuSettings = ReadSettingsFromUi()
            _service.SaveSettings(settingsValue)
            _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
            _statusLabel.Text = "Sürətli menyu ayarları saxlanıldı."
            RaiseEvent SettingsSaved(Me, EventArgs.Empty)
        End Sub

        Private Function CreateService() As QuickMenuDataService
            If ConnectionStringProvider Is Nothing Then Throw New InvalidOperationException("Verilənlər bazası bağlantısı təyin edilməyib.")
            Return New QuickMenuDataService(ConnectionStringProvider.Invoke())
        End Function

        ''' <summary>
        ''' Normalize runs before any NumericUpDown value is assigned. Any position other than "Sol"
        ''' is shown as "Sağ". Callers wrap this in _loading so the assignments below do not trigger
        ''' preview refreshes.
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
        ''' Builds a fresh settings object from the controls and the two colour fields, then
        ''' normalises it. A position of "Sol" is kept; anything else is stored as "Sag". The theme
        ''' goes through StorageTheme.
        ''' </summary>
        Private Function ReadSettingsFromUi() As QuickMenuSettings
            Dim settingsValue As New QuickMenuSettings() With {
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
            settingsValue.Normalize()
            Return settingsValue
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
        ''' Applies the standard defaults under _loading so that only one preview refresh happens,
        ''' after all controls are set. Nothing is written to the database until Save is pressed.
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
        ''' Refreshes only the preview, using the current control values and the cached _items. The
        ''' database is not touched.
        ''' </summary>
        Private Sub SettingValueChanged(sender As Object, e As EventArgs)
            If _loading Then Return
            _preview.ApplyData(ReadSettingsFromUi(), _items)
            _statusLabel.ForeColor = Color.FromArgb(71, 85, 105)
            _statusLabel.Text = "Önizləmə yeniləndi. Bazaya yazmaq üçün Ayarları saxla düyməsinə basın."
        End Sub

        Private Sub ThemeSelectionChanged(sender As Object, e As EventArgs)
            If _loading Then Return
            ' The custom colours must be cleared before ReadSettingsFromUi so that the palette
            ' resolves from the newly chosen theme.
            _buttonColorHex = String.Empty
            _fontColorHex = String.Empty
            RefreshColorButtons(ReadSettingsFromUi())
            SettingValueChanged(sender, e)
        End Sub

        ''' <summary>
        ''' The dialog opens on the colour currently in effect, whether custom or from the theme.
        ''' Cancelling exits before anything changes. On OK the hex value is stored, and the colour
        ''' button and preview are refreshed.
        ''' </summary>
        Private Sub PickButtonColor(sender As Object, e As EventArgs)
            Dim currentSettings As QuickMenuSettings = ReadSettingsFromUi()
            Dim palette As QuickMenuThemePalette = QuickMenuThemePalette.Resolve(currentSettings)
            Using dialog As New ColorDialog() With {.AnyColor = True, .FullOpen = True, .Color = palette.ButtonBackColor}
                If dialog.ShowDialog(Me.FindForm()) <> DialogResult.OK Then Exit Sub
                _buttonColorHex = QuickMenuColorUtility.ToHex(dialog.Color)
            End Using
            RefreshColorButtons(ReadSettingsFromUi())
            SettingValueChanged(sender, e)
        End Sub

        ''' <summary>
        ''' Same flow as PickButtonColor, applied to the text colour.
        ''' </summary>
        Private Sub PickFontColor(sender As Object, e As EventArgs)
            Dim currentSettings As QuickMenuSettings = ReadSettingsFromUi()
            Dim palette As QuickMenuThemePalette = QuickMenuThemePalette.Resolve(currentSettings)
            Using dialog As New ColorDialog() With {.AnyColor = True, .FullOpen = True, .Color = palette.ButtonForeColor}
                If dialog.ShowDialog(Me.FindForm()) <> DialogResult.OK Then Exit Sub
                _fontColorHex = QuickMenuColorUtility.ToHex(dialog.Color)
            End Using
            RefreshColorButtons(ReadSettingsFromUi())
            SettingValueChanged(sender, e)
        End Sub

        ''' <summary>
        ''' Returns both colours to the theme palette without changing the theme.
        ''' </summary>
        Private Sub ResetCustomColors(sender As Object, e As EventArgs)
            _buttonColorHex = String.Empty
            _fontColorHex = String.Empty
            RefreshColorButtons(ReadSettingsFromUi())
            SettingValueChanged(sender, e)
        End Sub

        ''' <summary>
        ''' Each colour button shows the resolved colour as its background. Its text is the custom
        ''' hex value, or "Mövzudan" when that value is empty.
        ''' </summary>
        Private Sub RefreshColorButtons(settings As QuickMenuSettings)
            Dim palette As QuickMenuThemePalette = QuickMenuThemePalette.Resolve(settings)
            ApplyColorButton(_buttonColorButton, palette.ButtonBackColor, If(String.IsNullOrEmpty(settings.ButtonColorHex), "Mövzudan", settings.ButtonColorHex))
            ApplyColorButton(_fontColorButton, palette.ButtonForeColor, If(String.IsNullOrEmpty(settings.FontColorHex), "Mövzudan", settings.FontColorHex))
        End Sub

        Private Shared Sub ApplyColorButton(button As Button, selectedColor As Color, textValue As String)
            button.BackColor = selectedColor
            ' Picks a text colour that stays readable against whatever background was chosen.
            button.ForeColor = QuickMenuColorUtility.ContrastingText(selectedColor)
            button.Text = textValue
        End Sub

        ''' <summary>
        ''' Re-reads all slots after a database change and reselects the edited slot in the preview.
        ''' It uses _service directly, so callers must create it first.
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
        ''' Ignores the request when editing is off or no slot came with it. The first menu item's
        ''' text depends on whether the slot holds a product, and clearing is disabled for an empty
        ''' slot. The menu opens at the cursor, converted to preview coordinates.
        ''' </summary>
        Private Sub PreviewSlotContextRequested(sender As Object, e As QuickMenuItemEventArgs)
            If Not AllowProductEditing OrElse e Is Nothing OrElse e.Item Is Nothing Then Return
            _contextSlot = e.Item
            _changeSlotMenuItem.Text = If(e.Item.IsAssigned, "Məhsulu dəyişdir...", "Məhsul əlavə et...")
            _clearSlotMenuItem.Enabled = e.Item.IsAssigned
            _slotContextMenu.Show(_preview, _preview.PointToClient(Cursor.Position))
        End Sub

        Private Sub ChangeContextSlotProduct(sender As Object, e As EventArgs)
            If _contextSlot Is Nothing Then Return

            Try
                If _service Is Nothing Then _service = CreateService()
                ' The slot id is copied before the modal dialog so the target stays fixed during
                ' the pick.
                Dim targetSlotId As Integer = _contextSlot.SlotId
                Using picker As New QuickMenuProductPickerForm(_service, targetSlotId, If(_contextSlot.IsAssigned, _contextSlot.ProductName, String.Empty))
                    ' Cancelling the dialog, or confirming without a product, leaves the slot
                    ' unchanged.
                    If picker.ShowDialog(Me.FindForm()) <> DialogResult.OK OrElse picker.SelectedProduct Is Nothing Then Exit Sub
                    AssignProductToSlot(targetSlotId, picker.SelectedProduct)
                End Using
            Catch ex As Exception
                _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
                _statusLabel.Text = "Məhsul əlavə edilmədi: " & ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Only an assigned slot can be cleared, and only after the confirmation dialog returns
        ''' true.
        ''' </summary>
        Private Sub ClearContextSlotProduct(sender As Object, e As EventArgs)
            If _contextSlot Is Nothing OrElse Not _contextSlot.IsAssigned Then Return

            Dim targetSlotId As Integer = _contextSlot.SlotId
            Dim message As String = targetSlotId.ToString() & "-ci xanadakı «" & _contextSlot.ProductName & "» məhsulu sürətli menyudan silinsin?"
            If Not QuickMenuDialogs.Confirm(Me.FindForm(), "Xananı təmizlə", message) Then Return

            Try
                ClearProductSlot(targetSlotId)
            Catch ex As Exception
                _statusLabel.ForeColor = Color.FromArgb(220, 38, 38)
                _statusLabel.Text = "Xana təmizlənmədi: " & ex.Message
            End Try
        End Sub

        ''' <summary>
        ''' Writes to the database straight away, unlike the layout settings, and then reloads the
        ''' slots so the preview shows the stored state.
        ''' </summary>
        Private Sub AssignProductToSlot(slotId As Integer, product As QuickMenuProduct)
            If _service Is Nothing Then _service = CreateService()
            _service.AssignProduct(slotId, product)
            ReloadItems(slotId)
            _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
            _statusLabel.Text = product.ProductName & " — " & slotId.ToString() & "-ci xanaya əlavə edildi."
        End Sub

        Private Sub ClearProductSlot(slotId As Integer)
            If _service Is Nothing Then _service = CreateService()
            _service.ClearSlot(slotId)
            ReloadItems(slotId)
            _statusLabel.ForeColor = Color.FromArgb(5, 150, 105)
            _statusLabel.Text = slotId.ToString() & "-ci xana təmizləndi."
        End Sub

        ''' <summary>
        ''' Switches every editing control and the preview together. The reload button and the
        ''' status label are left alone.
        ''' </summary>
        Private Sub SetEditorEnabled(editorEnabled As Boolean)
            _enabledCheck.Enabled = editorEnabled
            _showPriceCheck.Enabled = editorEnabled
            _positionCombo.Enabled = editorEnabled
            _rowsNumeric.Enabled = editorEnabled
            _columnsNumeric.Enabled = editorEnabled
            _buttonHeightNumeric.Enabled = editorEnabled
            _panelWidthNumeric.Enabled = editorEnabled
            _themeCombo.Enabled = editorEnabled
            _buttonColorButton.Enabled = editorEnabled
            _fontColorButton.Enabled = editorEnabled
            _resetColorsButton.Enabled = editorEnabled
            _standardSettingsButton.Enabled = editorEnabled
            _saveButton.Enabled = editorEnabled
            _preview.Enabled = editorEnabled
        End Sub

        ''' <summary>
        ''' The inverse of StorageTheme. For example, "Yasil" ↔ "Yaşıl" and "Tund" ↔ "Tünd"; every
        ''' other value passes through unchanged in both directions.
        ''' </summary>
        Private Shared Function DisplayTheme(storageValue As String) As String
            Select Case storageValue
                Case "Yasil" : Return "Yaşıl"
                Case "Tund" : Return "Tünd"
                Case Else : Return storageValue
            End Select
        End Function

        Private Shared Function StorageTheme(displayValue As String) As String
            Select Case displayValue
                Case "Yaşıl" : Return "Yasil"
                Case "Tünd" : Return "Tund"
                Case Else : Return displayValue
            End Select
        End Function

        ''' <summary>
        ''' Wraps a control with a caption above it in a 54-pixel-tall panel. The label takes the
        ''' top 20 pixels and the control the bottom 28, leaving 6 pixels between them. A right
        ''' margin of 10 spaces the fields apart in the row.
        ''' </summary>
        Private Shared Function CreateField(labelText As String, fieldControl As Control, fieldWidth As Integer) As Control
            Dim panel As New Panel() With {.Width = fieldWidth, .Height = 54, .Margin = New Padding(0, 0, 10, 0)}
            Dim label As New Label() With {
                .Dock = DockStyle.Top,
                .Height = 20,
                .Font = New Font("Segoe UI", 8.5F),
                .ForeColor = Color.FromArgb(71, 85, 105),
                .Text = labelText
            }
            fieldControl.Dock = DockStyle.Bottom
            fieldControl.Height = 28
            panel.Controls.Add(fieldControl)
            panel.Controls.Add(label)
            Return panel
        End Function

        ''' <summary>
        ''' DropDownList allows only the listed values. The first item is preselected, which happens
        ''' before any handler is attached.
        ''' </summary>
        Private Shared Function CreateDropDown(values As String(), controlWidth As Integer) As ComboBox
            Dim combo As New ComboBox() With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = controlWidth, .Font = New Font("Segoe UI", 9.0F)}
            combo.Items.AddRange(values)
            If combo.Items.Count > 0 Then combo.SelectedIndex = 0
            Return combo
        End Function

        ''' <summary>
        ''' The object initializer assigns in order, so Minimum and Maximum are set before Value.
        ''' With the default maximum of 100, a default such as 360 for panel width would otherwise
        ''' throw.
        ''' </summary>
        Private Shared Function CreateNumber(minimum As Integer, maximum As Integer, defaultValue As Integer, controlWidth As Integer) As NumericUpDown
            Return New NumericUpDown() With {
                .Minimum = minimum,
                .Maximum = maximum,
                .Value = defaultValue,
                .Width = controlWidth,
                .Font = New Font("Segoe UI", 9.0F),
                .TextAlign = HorizontalAlignment.Center
            }
        End Function

        ''' <summary>
        ''' Placeholder look until RefreshColorButtons applies the resolved palette after loading.
        ''' </summary>
        Private Shared Function CreateColorButton() As Button
            Dim button As New Button() With {
                .FlatStyle = FlatStyle.Flat,
                .BackColor = Color.FromArgb(37, 99, 235),
                .ForeColor = Color.White,
                .Font = New Font("Segoe UI", 8.5F, FontStyle.Bold),
                .Text = "Mövzudan",
                .Cursor = Cursors.Hand,
                .UseVisualStyleBackColor = False
            }
            button.FlatAppearance.BorderColor = Color.FromArgb(203, 213, 225)
            button.FlatAppearance.BorderSize = 1
            Return button
        End Function

        Private Shared Function CreateActionButton(textValue As String, colorValue As Color, controlWidth As Integer) As Button
            Return QuickMenuUiFactory.CreateActionButton(textValue, colorValue, controlWidth)
        End Function

#End Region

    End Class

End Namespace
