Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' A database NULL becomes an empty Integer? rather than 0, so a caller can tell "not set"
    ''' apart from a stored zero. Any other value goes through Convert.ToInt32, so a value that
    ''' cannot convert throws instead of returning Nothing.
    ''' </summary>
    Private Shared Function ReadNullableInteger(row As DataRow, columnName As String) As Integer?
        If row.IsNull(columnName) Then Return Nothing
        Return Convert.ToInt32(row.Item(columnName))
    End Function

    ''' <summary>
    ''' A NULL becomes String.Empty and any other value is converted and trimmed, so the result is
    ''' never Nothing. For example, a stored "  A01 " comes back as "A01".
    ''' </summary>
    Private Shared Function ReadString(row As DataRow, columnName As String) As String
        If row.IsNull(columnName) Then Return String.Empty
        Return Convert.ToString(row.Item(columnName)).Trim()
    End Function

    ''' <summary>
    ''' Idempotent: the first call builds the tab and appends it to TabControl1, and later calls
    ''' return at once. This means the quick-menu tab can never be added twice.
    ''' </summary>
    Private Sub EnsureQuickMenuSettingsTab()
        If _quickMenuSettingsTab IsNot Nothing Then Return
        _quickMenuSettingsTab = New TabPage() With {
            .Name = "QuickMenuSettingsTabPage",
            .Text = "Sürətli menyu",
            .UseVisualStyleBackColor = False,
            .BackColor = Color.FromArgb(248, 250, 252),
            .Padding = New Padding(0)
        }

        ' The provider is a lambda, so My.Settings.datamagazaConnectionString is read each time
        ' the lambda is invoked, not captured when this line runs.
        _quickMenuSettingsEditor = New SelviRo.Shared.QuickMenu.QuickMenuSettingsEditorControl() With {
            .Dock = DockStyle.Fill,
            .AllowProductEditing = True,
            .ConnectionStringProvider = Function() My.Settings.datamagazaConnectionString
        }
        _quickMenuSettingsTab.Controls.Add(_quickMenuSettingsEditor)
        TabControl1.TabPages.Add(_quickMenuSettingsTab)
    End Sub

    Private Sub RequestClose()
        RaiseEvent CloseRequested(Me, EventArgs.Empty)
    End Sub

    Private _quickMenuSettingsEditor As SelviRo.Shared.QuickMenu.QuickMenuSettingsEditorControl

    ''' <summary>
    ''' The hiding steps and the button clearing run on every call, before the Nothing check. This
    ''' keeps the old template and printer fields hidden even when the launcher button already
    ''' exists. The button itself is created only once.
    ''' </summary>
    Private Sub EnsureReceiptTemplateLauncher()
        LabelControl2.Visible = False
        ' ComboBox1 is hidden only while TabPage2 is its direct parent. ShowReceiptTemplates sets
        ' it visible again later.
        If ComboBox1.Parent Is TabPage2 Then ComboBox1.Visible = False
        LabelControl4.Visible = False
        TextEdit2.Visible = False
        SimpleButton3.Visible = False
        TextEdit2.Properties.Buttons.Clear()

        If _receiptTemplatesButton IsNot Nothing Then Return

        ' Location and Size only matter while the button sits loose on TabPage2.
        ' EnsureGeneralSettingsLayout later docks it to fill the first row of the sale card, which
        ' overrides these coordinates. For that reason this method must run before
        ' EnsureGeneralSettingsLayout.
        _receiptTemplatesButton = New DevExpress.XtraEditors.SimpleButton() With {
            .Name = "ReceiptTemplatesButton",
            .Text = "Qəbz görünüşü və printer",
            .Location = New Point(15, 78),
            .Size = New Size(336, 52)
        }
        _receiptTemplatesButton.Cursor = Cursors.Hand
        ' The same accent colour feeds the hover border here and the icon tint on the next line,
        ' so the two always match.
        StyleSettingsActionButton(_receiptTemplatesButton, Color.FromArgb(37, 99, 235))
        _receiptTemplatesButton.ImageOptions.Image = SelviRoVisualStyle.CreateMenuIcon(SelviRoMenuIcon.History, Color.FromArgb(37, 99, 235), 32)
        _receiptTemplatesButton.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        ' Attached only once, because the method returns early once the field is set. This means
        ' repeated calls never stack duplicate click handlers.
        AddHandler _receiptTemplatesButton.Click, AddressOf ReceiptTemplatesButton_Click
        ' Adding the button to TabPage2 and bringing it to front draws it above the hidden legacy
        ' fields. A later Controls.Add into saleLayout moves it to a new parent.
        TabPage2.Controls.Add(_receiptTemplatesButton)
        _receiptTemplatesButton.BringToFront()
    End Sub

    ''' <summary>
    ''' Runs once, guarded by _generalSettingsLayout. It needs _receiptTemplatesButton to exist
    ''' already: it sets that button's Dock and Margin and places it in the sale card, and with the
    ''' field still Nothing those lines would throw a NullReferenceException.
    ''' </summary>
    Private Sub EnsureGeneralSettingsLayout()
        If _generalSettingsLayout IsNot Nothing Then Return

        ' Paired with ResumeLayout(True) at the end. All the reparenting and resizing below then
        ' causes one layout pass instead of one per change.
        TabPage2.SuspendLayout()
        TabPage2.Text = "Ümumi"
        TabPage2.UseVisualStyleBackColor = False
        TabPage2.BackColor = Color.FromArgb(245, 247, 250)
        TabPage2.AutoScroll = True
        TabPage1.Text = "Kassa inteqrasiyası"
        If TabPageLogAyar IsNot Nothing Then TabPageLogAyar.Text = "Sistem qeydləri"
        If TabPageSatisTehlukesizlik IsNot Nothing Then TabPageSatisTehlukesizlik.Text = "Satış qısayolları"
        Label1.Visible = False

        LabelControl3.Text = "Anbar kodu"
        LabelControl1.Text = "Kassa"
        qebzcixsinCheckEdit.Properties.Caption = "Satışdan sonra qəbz çap edilsin"
        CheckEdit1.Properties.Caption = "Fərqli ödəniş aktiv olsun"
        acilisdaekranCheckEdit.Properties.Caption = "Proqram tam ekranda açılsın"
        barkodtapilmasaCheckEdit.Properties.Caption = "Barkod tapılmadıqda səsli xəbərdarlıq et"
        CheckEdit2.Properties.Caption = "Stokda olmayan məhsul satılmasın"
        CheckEdit3.Properties.Caption = "Satışda qalıq miqdarı göstərilsin"
        CheckEdit4.Properties.Caption = "Eyni məhsullar bir sətirdə toplansın"
        qeydcheckedit.Properties.Caption = "Satışda qeyd pəncərəsi göstərilsin"
        CheckEdit5.Properties.Caption = "Bu terminalda barkod oxuyucu istifadə olunur"
        CheckEdit6.Properties.Caption = "Məhsul adları satış siyahısında böyük göstərilsin"
        CheckEdit9.Properties.Caption = "Ehtiyat nüsxə xəbərdarlığını əsas ekranda göstər"

        ' The grid has three rows: a fixed 190 px row for the two top cards, a 100 percent row
        ' that takes all remaining height for the options card, and a fixed 66 px row for the save
        ' bar. The two columns split the width 42/58. For example, a 1032 px wide page minus 16+16
        ' padding leaves 1000 px, so the terminal card gets 420 px and the sale card 580 px.
        _generalSettingsLayout = New TableLayoutPanel() With {
            .Name = "GeneralSettingsLayout",
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(245, 247, 250),
            .Padding = New Padding(16, 12, 16, 12),
            .ColumnCount = 2,
            .RowCount = 3
        }
        _generalSettingsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 42.0F))
        _generalSettingsLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 58.0F))
        _generalSettingsLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 190.0F))
        _generalSettingsLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        _generalSettingsLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 66.0F))

        Dim terminalLayout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(14, 6, 14, 10),
            .ColumnCount = 2,
            .RowCount = 2,
            .BackColor = Color.White
        }
        ' The label column is fixed at 105 px and the editor column takes the rest. The two rows
        ' each get half the card body's height.
        terminalLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 105.0F))
        terminalLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        terminalLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0F))
        terminalLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 50.0F))
        StyleSettingsFieldLabel(LabelControl3)
        StyleSettingsFieldLabel(LabelControl1)
        StyleSettingsEditor(TextEdit3)
        StyleSettingsEditor(TextEdit1)
        ' A WinForms control has only one parent, so each Add here takes the label or editor off
        ' TabPage2 and puts it in a grid cell.
        terminalLayout.Controls.Add(LabelControl3, 0, 0)
        terminalLayout.Controls.Add(TextEdit3, 1, 0)
        terminalLayout.Controls.Add(LabelControl1, 0, 1)
        terminalLayout.Controls.Add(TextEdit1, 1, 1)

        Dim terminalCard As DevExpress.XtraEditors.PanelControl = CreateSettingsCard("Terminal məlumatları", terminalLayout, Color.FromArgb(37, 99, 235))

        Dim saleLayout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(14, 5, 14, 10),
            .ColumnCount = 1,
            .RowCount = 3,
            .BackColor = Color.White
        }
        saleLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        ' The three fixed rows add up to 124 px (56 + 34 + 34). The taller first row gives the
        ' launcher button room for its icon.
        saleLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 56.0F))
        saleLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 34.0F))
        saleLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 34.0F))
        ' This relies on EnsureReceiptTemplateLauncher having created the button. Fill docking
        ' lets the button take the whole first row, replacing its earlier fixed Size.
        _receiptTemplatesButton.Dock = DockStyle.Fill
        _receiptTemplatesButton.Margin = New Padding(2, 2, 2, 7)
        StyleSettingsCheck(qebzcixsinCheckEdit)
        StyleSettingsCheck(CheckEdit1)
        saleLayout.Controls.Add(_receiptTemplatesButton, 0, 0)
        saleLayout.Controls.Add(qebzcixsinCheckEdit, 0, 1)
        saleLayout.Controls.Add(CheckEdit1, 0, 2)

        Dim saleCard As DevExpress.XtraEditors.PanelControl = CreateSettingsCard("Qəbz və ödəniş", saleLayout, Color.FromArgb(124, 58, 237))

        Dim optionsLayout As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .Padding = New Padding(14, 8, 14, 12),
            .ColumnCount = 1,
            .RowCount = 9,
            .BackColor = Color.White
        }
        optionsLayout.AutoScroll = True
        With optionsLayout
            .ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
            For rowIndex As Integer = 0 To 8
                ' Each of the nine rows gets 100/9 ≈ 11.11 percent, so the checks share the card
                ' height equally. For example, 450 px of row space gives 50 px per check.
                .RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / 9.0F))
            Next
        End With
        ' The array order is the on-screen order from top to bottom. Before each Add,
        ' Controls.Count equals the next free row index, running from 0 to 8. Adding a tenth check
        ' would also need RowCount and the loop bound above raised to match.
        For Each item As DevExpress.XtraEditors.CheckEdit In {acilisdaekranCheckEdit, qeydcheckedit, barkodtapilmasaCheckEdit, CheckEdit5, CheckEdit2, CheckEdit6, CheckEdit3, CheckEdit9, CheckEdit4}
            StyleSettingsCheck(item)
            optionsLayout.Controls.Add(item, 0, optionsLayout.Controls.Count)
        Next

        Dim optionsCard As DevExpress.XtraEditors.PanelControl = CreateSettingsCard("Satış seçimləri", optionsLayout, Color.FromArgb(5, 150, 105))

        Dim actionPanel As New DevExpress.XtraEditors.PanelControl() With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(6, 7, 6, 2),
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder,
            .BackColor = Color.FromArgb(245, 247, 250)
        }

        Dim actionHint As New DevExpress.XtraEditors.LabelControl() With {
            .Dock = DockStyle.Left,
            .Width = 430,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None,
            .Text = "Dəyişikliklərin tətbiq olunması üçün Saxla düyməsinə basın.",
            .Padding = New Padding(7, 12, 4, 4)
        }
        actionHint.Appearance.Font = New Font("Segoe UI", 9.0F)
        actionHint.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        actionHint.Appearance.Options.UseFont = True
        actionHint.Appearance.Options.UseForeColor = True
        actionHint.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center

        ' Docked right with left-to-right flow, so the save button comes first and Geri follows
        ' it. The buttons need 170 + 92 px plus 3 px margins on each side, 268 px in total, which
        ' fits the 290 px width minus the 4 px left padding.
        Dim actionButtons As New FlowLayoutPanel() With {
            .Dock = DockStyle.Right,
            .Width = 290,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = False,
            .Padding = New Padding(4, 7, 0, 0),
            .BackColor = Color.Transparent
        }

        SimpleButton1.Text = "Dəyişiklikləri saxla"
        SimpleButton1.Size = New Size(170, 38)
        SimpleButton1.Margin = New Padding(3)
        SimpleButton1.Cursor = Cursors.Hand
        ' StyleSettingsActionButton sets shared base colours first. The Appearance lines that
        ' follow overwrite the normal-state colours, so only the hover settings from the helper
        ' survive.
        StyleSettingsActionButton(SimpleButton1, Color.FromArgb(5, 150, 105))
        SimpleButton1.Appearance.BackColor = Color.FromArgb(220, 252, 231)
        SimpleButton1.Appearance.BorderColor = Color.FromArgb(134, 239, 172)
        SimpleButton1.Appearance.ForeColor = Color.FromArgb(4, 120, 87)

        SimpleButton2.Text = "Geri"
        SimpleButton2.Size = New Size(92, 38)
        SimpleButton2.Margin = New Padding(3)
        SimpleButton2.Cursor = Cursors.Hand
        StyleSettingsActionButton(SimpleButton2, Color.FromArgb(71, 85, 105))
        SimpleButton2.Appearance.BackColor = Color.FromArgb(241, 245, 249)
        SimpleButton2.Appearance.BorderColor = Color.FromArgb(203, 213, 225)
        SimpleButton2.Appearance.ForeColor = Color.FromArgb(51, 65, 85)

        actionButtons.Controls.Add(SimpleButton1)
        actionButtons.Controls.Add(SimpleButton2)
        actionPanel.Controls.Add(actionButtons)
        actionPanel.Controls.Add(actionHint)

        terminalCard.Margin = New Padding(6)
        saleCard.Margin = New Padding(6)
        optionsCard.Margin = New Padding(6)
        _generalSettingsLayout.Controls.Add(terminalCard, 0, 0)
        _generalSettingsLayout.Controls.Add(saleCard, 1, 0)
        _generalSettingsLayout.Controls.Add(optionsCard, 0, 1)
        ' The options card and the action bar each span both columns, while the top row stays
        ' split between the terminal and sale cards.
        _generalSettingsLayout.SetColumnSpan(optionsCard, 2)
        _generalSettingsLayout.Controls.Add(actionPanel, 0, 2)
        _generalSettingsLayout.SetColumnSpan(actionPanel, 2)
        TabPage2.Controls.Add(_generalSettingsLayout)
        ' Bringing the layout to the top of TabPage2's z-order keeps it above any controls still
        ' left directly on the page.
        _generalSettingsLayout.BringToFront()
        ' Passing True makes the pending layout run at once, after all the Adds above.
        TabPage2.ResumeLayout(True)
    End Sub

    ''' <summary>
    ''' Add order matters. The Fill content is added before the Top header, and WinForms docks
    ''' later-added controls first. The header therefore claims the top 38 px and the content fills
    ''' only the space below it; swapping the two Adds would put the content underneath the header.
    ''' </summary>
    Private Shared Function CreateSettingsCard(titleText As String, content As Control, accent As Color) As DevExpress.XtraEditors.PanelControl
        Dim panel As New DevExpress.XtraEditors.PanelControl() With {
            .Dock = DockStyle.Fill,
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple,
            .BackColor = Color.White
        }
        panel.Appearance.BackColor = Color.White
        panel.Appearance.BorderColor = Color.FromArgb(226, 232, 240)
        ' DevExpress applies an Appearance colour only when its matching Use option is True.
        ' Without these flags the card would keep the skin's default background and border.
        panel.Appearance.Options.UseBackColor = True
        panel.Appearance.Options.UseBorderColor = True

        Dim headerPanel As New DevExpress.XtraEditors.LabelControl() With {
            .Dock = DockStyle.Top,
            .Height = 38,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None,
            .Text = titleText,
            .Padding = New Padding(14, 8, 8, 4)
        }
        headerPanel.Appearance.BackColor = Color.FromArgb(248, 250, 252)
        headerPanel.Appearance.BorderColor = accent
        headerPanel.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        headerPanel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        headerPanel.Appearance.Options.UseBackColor = True
        headerPanel.Appearance.Options.UseBorderColor = True
        headerPanel.Appearance.Options.UseFont = True
        headerPanel.Appearance.Options.UseForeColor = True
        ' The content is forced to Fill whatever Dock the caller set, so each card's body always
        ' takes the space under its header.
        content.Dock = DockStyle.Fill
        panel.Controls.Add(content)
        panel.Controls.Add(headerPanel)
        Return panel
    End Function

    ''' <summary>
    ''' Each helper docks its control to Fill so it sizes to its table cell. Each call also creates
    ''' a new Font object.
    ''' </summary>
    Private Shared Sub StyleSettingsFieldLabel(label As DevExpress.XtraEditors.LabelControl)
        label.Dock = DockStyle.Fill
        label.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        label.Margin = New Padding(3, 3, 8, 3)
        label.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        label.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        label.Appearance.Options.UseFont = True
        label.Appearance.Options.UseForeColor = True
        label.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

    Private Shared Sub StyleSettingsEditor(editor As DevExpress.XtraEditors.BaseEdit)
        editor.Dock = DockStyle.Fill
        editor.Margin = New Padding(3, 5, 3, 5)
        editor.Properties.Appearance.Font = New Font("Segoe UI", 9.5F)
        editor.Properties.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
    End Sub

    Private Shared Sub StyleSettingsCheck(optionControl As DevExpress.XtraEditors.CheckEdit)
        optionControl.Dock = DockStyle.Fill
        optionControl.Margin = New Padding(3, 3, 12, 3)
        optionControl.ForeColor = Color.FromArgb(15, 23, 42)
        ' With AutoWidth off, the check fills its cell width instead of shrinking to its caption.
        ' This lets the vertical centring below place the caption in the middle of its row.
        optionControl.Properties.AutoWidth = False
        optionControl.Properties.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Regular)
        optionControl.Properties.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        optionControl.Properties.Appearance.Options.UseFont = True
        optionControl.Properties.Appearance.Options.UseForeColor = True
        optionControl.Properties.Appearance.Options.UseTextOptions = True
        optionControl.Properties.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
    End Sub

    ''' <summary>
    ''' Every button gets the same normal-state colours and font. Only the hover border takes the
    ''' accent colour, and callers may overwrite the normal colours afterwards.
    ''' </summary>
    Private Shared Sub StyleSettingsActionButton(button As DevExpress.XtraEditors.SimpleButton, accent As Color)
        button.Appearance.BackColor = Color.FromArgb(239, 246, 255)
        button.Appearance.BorderColor = Color.FromArgb(147, 197, 253)
        button.Appearance.ForeColor = Color.FromArgb(30, 64, 175)
        button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseBorderColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseFont = True
        button.AppearanceHovered.BackColor = Color.FromArgb(219, 234, 254)
        button.AppearanceHovered.BorderColor = accent
        button.AppearanceHovered.Options.UseBackColor = True
        button.AppearanceHovered.Options.UseBorderColor = True
    End Sub

    ''' <summary>
    ''' Attached through AddHandler in EnsureReceiptTemplateLauncher, not through a Handles clause.
    ''' </summary>
    Private Sub ReceiptTemplatesButton_Click(sender As Object, e As EventArgs)
        ShowReceiptTemplates()
    End Sub

    ''' <summary>
    ''' EnsureReceiptTemplatesTab has to run first because the lines after it use
    ''' _receiptTemplateBrowser and _receiptTemplatesTab. The settings are applied before
    ''' LoadTemplates, so _receiptOutputSettings already holds the freshly loaded template path when
    ''' the browser reads it.
    ''' </summary>
    Private Sub ShowReceiptTemplates()
        EnsureReceiptTemplatesTab()
        ComboBox1.Visible = True
        ' The settings are reloaded through Load(0) each time the screen opens. Whatever is in
        ' TextEdit2 and ComboBox1 is replaced with the loaded values.
        ApplyReceiptOutputSettings(ReceiptOutputSettingsRepository.Load(0))
        _receiptTemplateBrowser.LoadTemplates(_receiptOutputSettings.TemplatePath)
        TabControl1.SelectedTab = _receiptTemplatesTab
    End Sub

    ''' <summary>
    ''' Reads from the repository on every call instead of returning the cached
    ''' _receiptOutputSettings. The result can therefore differ from what the editors currently
    ''' show.
    ''' </summary>
    Private Function GetCurrentReceiptTemplatePath() As String
        Return ReceiptOutputSettingsRepository.Load(0).TemplatePath
    End Function

    Private Sub ApplyReceiptOutputSettings(saved As ReceiptOutputSettings)
        ' The flag stays True only while the saved values are written into the editors. Finally
        ' resets it even if an assignment throws.
        _applyingReceiptSettings = True
        Try
            _receiptOutputSettings = saved
            TextEdit2.EditValue = saved.TemplatePath
            ComboBox1.Text = saved.PrinterName
        Finally
            _applyingReceiptSettings = False
        End Try
        ' Called after the flag is back to False and outside the Try, so it runs only when every
        ' assignment above succeeded.
        UpdateReceiptTemplateSelectionLabel(True)
    End Sub

End Class
