Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports System.IO
Partial Public Class PerakendeAyarControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Builds the receipt-template tab on the first call and appends it to TabControl1. Later calls
    ''' return at once because _receiptTemplatesTab is already set. That guard also keeps the Click,
    ''' TextChanged and browser handlers below from being attached a second time.
    ''' </summary>
    Private Sub EnsureReceiptTemplatesTab()
        If _receiptTemplatesTab IsNot Nothing Then Return

        _receiptTemplatesTab = New TabPage With {
            .Name = "ReceiptTemplatesTabPage",
            .Text = "Qəbz görünüşü",
            .Padding = New Padding(0),
            .BackColor = Color.White
        }

        ' The header strip is docked above the template browser at a fixed height. Its 164 pixels
        ' minus 16 of vertical padding leaves 148; the four fixed info rows take 27+24+20+27 = 98,
        ' so the last row, which holds the save button, gets about 50.
        _receiptTemplateHeader = New PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 164,
            .BorderStyle = BorderStyles.NoBorder,
            .BackColor = Color.FromArgb(248, 250, 252)
        }
        Dim headerLayout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 1,
            .BackColor = Color.Transparent
        }
        ' The left column takes all remaining width, and the right column is fixed at 120 pixels
        ' for the back button.
        headerLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        headerLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 120.0F))
        headerLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        ' The 310-pixel first column holds the title, printer label, combo and save button. The
        ' second column takes the rest for the selection status label.
        Dim infoLayout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 2,
            .RowCount = 5,
            .Padding = New Padding(18, 8, 10, 8),
            .BackColor = Color.Transparent
        }
        infoLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 310.0F))
        infoLayout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        infoLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 27.0F))
        infoLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0F))
        infoLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 20.0F))
        infoLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 27.0F))
        infoLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))

        Dim templateDescription As New LabelControl With {
            .Text = "Qəbz görünüşünü seçin",
            .Dock = DockStyle.Fill,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        }
        templateDescription.Appearance.Font = New Font("Segoe UI", 12.0F, FontStyle.Bold)
        templateDescription.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        templateDescription.Appearance.Options.UseFont = True
        templateDescription.Appearance.Options.UseForeColor = True

        Dim receiptFlowDescription As New LabelControl With {
            .Text = "1. Printeri seçin   →   2. Aşağıdan qəbz şablonunu seçin   →   3. Yadda saxlayın",
            .Dock = DockStyle.Fill,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        }
        receiptFlowDescription.Appearance.Font = New Font("Segoe UI", 8.5F)
        receiptFlowDescription.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        receiptFlowDescription.Appearance.Options.UseFont = True
        receiptFlowDescription.Appearance.Options.UseForeColor = True

        Dim printerLabel As New LabelControl With {
            .Text = "Printer",
            .Dock = DockStyle.Fill,
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        }
        printerLabel.Appearance.Font = New Font("Segoe UI", 8.5F, FontStyle.Bold)
        printerLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        printerLabel.Appearance.Options.UseFont = True
        printerLabel.Appearance.Options.UseForeColor = True

        ' ComboBox1 already exists on this control. Adding it to infoLayout below moves it into
        ' this header, because a WinForms control has only one parent. Here it is fill-docked and
        ' forced visible.
        ComboBox1.Dock = DockStyle.Fill
        ComboBox1.Margin = New Padding(0, 0, 0, 3)
        ComboBox1.Visible = True
        ComboBox1.Font = New Font("Segoe UI", 9.0F)

        ' This status label is shared with UpdateReceiptTemplateSelectionLabel, which does nothing
        ' while this field is Nothing. That method can therefore be called before the tab exists.
        _receiptTemplateSelectionLabel = New LabelControl With {
            .AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None,
            .Dock = DockStyle.Fill,
            .Margin = New Padding(18, 0, 8, 0)
        }
        _receiptTemplateSelectionLabel.Appearance.Font = New Font("Segoe UI", 8.5F, FontStyle.Bold)
        _receiptTemplateSelectionLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        _receiptTemplateSelectionLabel.Appearance.Options.UseFont = True
        _receiptTemplateSelectionLabel.Appearance.Options.UseForeColor = True
        _receiptTemplateSelectionLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center
        _receiptTemplateSelectionLabel.Appearance.TextOptions.WordWrap = WordWrap.Wrap
        _receiptTemplateSelectionLabel.Appearance.TextOptions.Trimming = Trimming.Word

        ' Right-to-left flow without wrapping keeps the back button against the right edge of its
        ' 120-pixel column.
        Dim headerActions As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .Padding = New Padding(8, 10, 8, 0),
            .BackColor = Color.Transparent
        }
        _receiptTemplateBackButton = New SimpleButton With {
            .Text = "Geri",
            .Size = New Size(94, 40),
            .Margin = New Padding(4),
            .Cursor = Cursors.Hand
        }
        StyleSettingsActionButton(_receiptTemplateBackButton, Color.FromArgb(71, 85, 105))
        AddHandler _receiptTemplateBackButton.Click, AddressOf ReceiptTemplateBackButton_Click

        ' The save button fills infoLayout's last, percent-sized row, so its height is whatever
        ' the header leaves after the fixed rows.
        _receiptTemplateSaveButton = New SimpleButton With {
            .Text = "Printer və şablonu yadda saxla",
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 4, 0, 0),
            .Cursor = Cursors.Hand
        }
        ' The blue colors and darker hover are assigned after the shared styling call, so these
        ' values are the ones left in place.
        StyleSettingsActionButton(_receiptTemplateSaveButton, Color.FromArgb(37, 99, 235))
        _receiptTemplateSaveButton.Appearance.BackColor = Color.FromArgb(37, 99, 235)
        _receiptTemplateSaveButton.Appearance.BorderColor = Color.FromArgb(37, 99, 235)
        _receiptTemplateSaveButton.Appearance.ForeColor = Color.White
        _receiptTemplateSaveButton.AppearanceHovered.BackColor = Color.FromArgb(29, 78, 216)
        _receiptTemplateSaveButton.AppearanceHovered.BorderColor = Color.FromArgb(29, 78, 216)
        AddHandler _receiptTemplateSaveButton.Click, AddressOf ReceiptTemplateSaveButton_Click
        ' Any text change in ComboBox1, typed or picked, goes through
        ' ReceiptPrinterSelectionChanged, which relabels the selection as unsaved.
        AddHandler ComboBox1.TextChanged, AddressOf ReceiptPrinterSelectionChanged
        headerActions.Controls.Add(_receiptTemplateBackButton)

        infoLayout.Controls.Add(templateDescription, 0, 0)
        infoLayout.SetColumnSpan(templateDescription, 2)
        infoLayout.Controls.Add(receiptFlowDescription, 0, 1)
        infoLayout.SetColumnSpan(receiptFlowDescription, 2)
        infoLayout.Controls.Add(printerLabel, 0, 2)
        infoLayout.Controls.Add(ComboBox1, 0, 3)
        infoLayout.Controls.Add(_receiptTemplateSaveButton, 0, 4)
        ' The selection label sits in the second column and spans rows 2 to 4, beside the printer
        ' label, combo and save button. Its wrapped text can use those three rows of height.
        infoLayout.Controls.Add(_receiptTemplateSelectionLabel, 1, 2)
        infoLayout.SetRowSpan(_receiptTemplateSelectionLabel, 3)

        headerLayout.Controls.Add(infoLayout, 0, 0)
        headerLayout.Controls.Add(headerActions, 1, 0)
        _receiptTemplateHeader.Controls.Add(headerLayout)

        _receiptTemplateBrowser = New ReceiptTemplateBrowser With {
            .Dock = DockStyle.Fill
        }
        AddHandler _receiptTemplateBrowser.TemplateSelected, AddressOf ReceiptTemplateBrowser_TemplateSelected
        AddHandler _receiptTemplateBrowser.TemplateRenamed, AddressOf ReceiptTemplateBrowser_TemplateRenamed
        ' The browser is added before the header. In WinForms, controls later in the collection
        ' dock first, so the Top header claims its strip and the Fill browser takes what remains.
        _receiptTemplatesTab.Controls.Add(_receiptTemplateBrowser)
        _receiptTemplatesTab.Controls.Add(_receiptTemplateHeader)

        TabControl1.TabPages.Add(_receiptTemplatesTab)
    End Sub

    ''' <summary>
    ''' Leaves the receipt tab by selecting TabPage2; nothing is saved or reverted.
    ''' </summary>
    Private Sub ReceiptTemplateBackButton_Click(sender As Object, e As EventArgs)
        TabControl1.SelectedTab = TabPage2
    End Sub

    ''' <summary>
    ''' The settings are saved first and then relabelled as saved. If saving throws, the relabel
    ''' line is skipped and the label keeps its previous text, while the message box shows the
    ''' exception text.
    ''' </summary>
    Private Sub ReceiptTemplateSaveButton_Click(sender As Object, e As EventArgs)
        Try
            SaveReceiptOutputSettings()
            UpdateReceiptTemplateSelectionLabel(True)
        Catch ex As Exception
            XtraMessageBox.Show("Qəbz şablonu və printer saxlanmadı: " & ex.Message, "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' While _applyingReceiptSettings is set, printer text changes leave the label untouched.
    ''' Otherwise the label shows the current pair as a new, unsaved selection.
    ''' </summary>
    Private Sub ReceiptPrinterSelectionChanged(sender As Object, e As EventArgs)
        If _applyingReceiptSettings Then Return

        UpdateReceiptTemplateSelectionLabel(False)
    End Sub

    ''' <summary>
    ''' The terminal id is taken from the currently stored settings through Load(0) and reused, so
    ''' only the template path and printer change. TextEdit2 gives the path, which is normalized,
    ''' and ComboBox1 gives the trimmed printer name. The settings returned by Save, rather than the
    ''' raw UI values, are applied back to the screen. Convert.ToString turns a Nothing EditValue
    ''' into an empty string instead of failing.
    ''' </summary>
    Private Sub SaveReceiptOutputSettings()
        Dim terminalId As Integer = ReceiptOutputSettingsRepository.Load(0).TerminalId
        Dim templatePath As String = ReceiptOutputSettingsRepository.NormalizeTemplatePath(Convert.ToString(TextEdit2.EditValue))
        Dim printerName As String = ComboBox1.Text.Trim()

        Dim saved As ReceiptOutputSettings = ReceiptOutputSettingsRepository.Save(terminalId, templatePath, printerName)
        ApplyReceiptOutputSettings(saved)
    End Sub

    ''' <summary>
    ''' Choosing a template in the browser only updates TextEdit2 and the label. Nothing is stored
    ''' until the save button is pressed.
    ''' </summary>
    Private Sub ReceiptTemplateBrowser_TemplateSelected(sender As Object, e As ReceiptTemplateSelectedEventArgs)
        TextEdit2.EditValue = ReceiptOutputSettingsRepository.NormalizeTemplatePath(e.StoredPath)
        UpdateReceiptTemplateSelectionLabel(False)
    End Sub

    ''' <summary>
    ''' Runs when the browser renames a template. Both paths are normalized, and the stored path is
    ''' compared with the old one ignoring case. TextEdit2 always moves to the new path, even if
    ''' another template was selected. If the renamed file is the stored template, the settings are
    ''' re-saved at once with the new path and the same terminal and printer, so the stored path
    ''' keeps pointing at an existing name. Otherwise only the label changes and the selection stays
    ''' unsaved.
    ''' </summary>
    Private Sub ReceiptTemplateBrowser_TemplateRenamed(sender As Object, e As ReceiptTemplateRenamedEventArgs)
        Dim oldPath As String = ReceiptOutputSettingsRepository.NormalizeTemplatePath(e.OldStoredPath)
        Dim newPath As String = ReceiptOutputSettingsRepository.NormalizeTemplatePath(e.NewStoredPath)
        Dim currentSettings As ReceiptOutputSettings = ReceiptOutputSettingsRepository.Load(0)
        Dim renamedSelectedTemplate As Boolean = String.Equals(currentSettings.TemplatePath, oldPath, StringComparison.OrdinalIgnoreCase)
        Dim previousSelectedValue As Object = TextEdit2.EditValue

        ' If saving or applying throws, TextEdit2 gets its earlier value back and the exception is
        ' rethrown to whatever raised TemplateRenamed.
        Try
            TextEdit2.EditValue = newPath

            If renamedSelectedTemplate Then
                ApplyReceiptOutputSettings(ReceiptOutputSettingsRepository.Save(currentSettings.TerminalId, newPath, currentSettings.PrinterName))
            Else
                UpdateReceiptTemplateSelectionLabel(False)
            End If
        Catch
            TextEdit2.EditValue = previousSelectedValue
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Builds the text "template • printer" from the current TextEdit2 and ComboBox1 values. The
    ''' template is shown as its file name without folder or extension, and placeholder text fills
    ''' either side when it is empty. The saved wording and green color appear only when saved is
    ''' True and both parts are present. For example, saved=True with a blank printer still shows
    ''' the grey unsaved form, because hasSelectedPrinter is False.
    ''' </summary>
    Private Sub UpdateReceiptTemplateSelectionLabel(saved As Boolean)
        If _receiptTemplateSelectionLabel Is Nothing Then Return

        ' Convert.ToString maps a Nothing EditValue to an empty string, so Trim does not throw
        ' here.
        Dim selectedPath As String = Convert.ToString(TextEdit2.EditValue).Trim()
        Dim templateName As String = If(String.IsNullOrWhiteSpace(selectedPath), "Şablon seçilməyib", Path.GetFileNameWithoutExtension(selectedPath))
        Dim printerName As String = ComboBox1.Text.Trim()
        ' Both flags are computed before printerName is replaced by its placeholder, so the
        ' placeholder never counts as a chosen printer.
        Dim hasSelectedTemplate As Boolean = Not String.IsNullOrWhiteSpace(selectedPath)
        Dim hasSelectedPrinter As Boolean = Not String.IsNullOrWhiteSpace(printerName)

        If String.IsNullOrWhiteSpace(printerName) Then
            printerName = "Printer seçilməyib"
        End If

        Dim currentSelection As String = templateName & "  •  " & printerName
        _receiptTemplateSelectionLabel.Text = If(saved AndAlso hasSelectedTemplate AndAlso hasSelectedPrinter, "Yadda saxlanılıb: " & currentSelection, "Yeni seçim: " & currentSelection & " — hələ yadda saxlanmayıb")
        _receiptTemplateSelectionLabel.Appearance.ForeColor = If(saved AndAlso hasSelectedTemplate AndAlso hasSelectedPrinter, Color.FromArgb(5, 150, 105), Color.FromArgb(71, 85, 105))
    End Sub
    ''' <summary>
    ''' Passes the CheckEdit2 and CheckEdit3 states to PerakendeSatisAyarRepository.Save, in that
    ''' argument order.
    ''' </summary>
    Sub SatisAyarlariSaxla()
        PerakendeSatisAyarRepository.Save(CheckEdit2.Checked, CheckEdit3.Checked)
    End Sub

    ''' <summary>
    ''' Builds the shortcut and receipt-less-sale tab once, using absolute positions. The field
    ''' guard stops a second tab and new combo instances from being made on later calls. Each combo
    ''' is filled with its options here, so ApplySatisTehlukesizlikSettingsToUi has to run after
    ''' this method to find items to select.
    ''' </summary>
    Private Sub EnsureSatisTehlukesizlikTab()
        If TabPageSatisTehlukesizlik IsNot Nothing Then Return

        TabPageSatisTehlukesizlik = New TabPage()
        TabPageSatisTehlukesizlik.Location = New Point(4, 22)
        TabPageSatisTehlukesizlik.Name = "TabPageSatisTehlukesizlik"
        TabPageSatisTehlukesizlik.Padding = New Padding(3)
        TabPageSatisTehlukesizlik.Size = New Size(728, 496)
        TabPageSatisTehlukesizlik.TabIndex = 3
        TabPageSatisTehlukesizlik.Text = "Satış qısayolları"
        TabPageSatisTehlukesizlik.UseVisualStyleBackColor = True

        Dim titleLabel As New LabelControl()
        titleLabel.Appearance.Font = New Font("Segoe UI", 13.0F, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.FromArgb(31, 78, 121)
        titleLabel.Appearance.Options.UseFont = True
        titleLabel.Appearance.Options.UseForeColor = True
        titleLabel.Location = New Point(24, 20)
        titleLabel.Size = New Size(330, 22)
        titleLabel.Text = "Satış qısayolları və təhlükəsizlik"

        Dim titleHint As New LabelControl()
        titleHint.Appearance.Font = New Font("Segoe UI", 9.0F)
        titleHint.Appearance.ForeColor = Color.DimGray
        titleHint.Appearance.Options.UseFont = True
        titleHint.Appearance.Options.UseForeColor = True
        titleHint.AutoSizeMode = LabelAutoSizeMode.None
        titleHint.Appearance.TextOptions.WordWrap = WordWrap.Wrap
        titleHint.Location = New Point(25, 50)
        titleHint.Size = New Size(660, 38)
        titleHint.Text = "Lokalda saxlanılır, bütün kompüterlərə şamil olunmur."

        Dim cashPaymentLabel As New LabelControl()
        cashPaymentLabel.Location = New Point(25, 112)
        cashPaymentLabel.Size = New Size(235, 18)
        cashPaymentLabel.Text = "Satış ekranında nağd ödənişi aç:"

        ' Labels start at x=25 and are 235 wide, ending at 260, so the combos at x=285 leave a
        ' 25-pixel gap. Rows step down by 45 pixels, and each combo sits 5 pixels above its label.
        ComboCashPaymentShortcut = CreateSettingCombo(New Point(285, 107), 270)
        FillSettingCombo(ComboCashPaymentShortcut, PerakendeSatisInteractionSettingsService.MainCashShortcutOptions())

        Dim receiptPaymentLabel As New LabelControl()
        receiptPaymentLabel.Location = New Point(25, 157)
        receiptPaymentLabel.Size = New Size(235, 18)
        receiptPaymentLabel.Text = "Ödəniş pəncərəsində qəbzli satış:"

        ComboReceiptPaymentShortcut = CreateSettingCombo(New Point(285, 152), 270)
        FillSettingCombo(ComboReceiptPaymentShortcut, PerakendeSatisInteractionSettingsService.ReceiptShortcutOptions())

        Dim policyLabel As New LabelControl()
        policyLabel.Location = New Point(25, 202)
        policyLabel.Size = New Size(235, 18)
        policyLabel.Text = "Qəbzsiz satış qaydası:"

        ' The policy combo is 310 wide, 40 more than the shortcut combos, and uses its own option
        ' list.
        ComboReceiptlessPolicy = CreateSettingCombo(New Point(285, 197), 310)
        FillSettingCombo(ComboReceiptlessPolicy, PerakendeSatisInteractionSettingsService.ReceiptlessPolicyOptions())

        Dim receiptlessLabel As New LabelControl()
        receiptlessLabel.Location = New Point(25, 247)
        receiptlessLabel.Size = New Size(235, 18)
        receiptlessLabel.Text = "Qəbzsiz satış qısayolu:"

        ComboReceiptlessShortcut = CreateSettingCombo(New Point(285, 242), 270)
        FillSettingCombo(ComboReceiptlessShortcut, PerakendeSatisInteractionSettingsService.ReceiptlessShortcutOptions())

        ' The hint label is created without text but with fixed size and wrapping, so any text
        ' given to it wraps within 660 by 72.
        LabelControlSatisTehlukesizlikHint = New LabelControl()
        LabelControlSatisTehlukesizlikHint.Appearance.Font = New Font("Segoe UI", 9.0F)
        LabelControlSatisTehlukesizlikHint.Appearance.Options.UseFont = True
        LabelControlSatisTehlukesizlikHint.AutoSizeMode = LabelAutoSizeMode.None
        LabelControlSatisTehlukesizlikHint.Appearance.TextOptions.WordWrap = WordWrap.Wrap
        LabelControlSatisTehlukesizlikHint.Location = New Point(25, 290)
        LabelControlSatisTehlukesizlikHint.Size = New Size(660, 72)

        ' The three buttons share y=382 with 15-pixel gaps: the first spans 25 to 130 with the
        ' second at 145, and the second spans 145 to 325 with the third at 340.
        SimpleButtonSatisTehlukesizlikSave = New SimpleButton()
        SimpleButtonSatisTehlukesizlikSave.Location = New Point(25, 382)
        SimpleButtonSatisTehlukesizlikSave.Name = "SimpleButtonSatisTehlukesizlikSave"
        SimpleButtonSatisTehlukesizlikSave.Size = New Size(105, 30)
        SimpleButtonSatisTehlukesizlikSave.Text = "Saxla"

        SimpleButtonSatisTehlukesizlikDefaults = New SimpleButton()
        SimpleButtonSatisTehlukesizlikDefaults.Location = New Point(145, 382)
        SimpleButtonSatisTehlukesizlikDefaults.Name = "SimpleButtonSatisTehlukesizlikDefaults"
        SimpleButtonSatisTehlukesizlikDefaults.Size = New Size(180, 30)
        SimpleButtonSatisTehlukesizlikDefaults.Text = "Mövcud qaydalara qaytar"

        SimpleButtonSatisTehlukesizlikClose = New SimpleButton()
        SimpleButtonSatisTehlukesizlikClose.Location = New Point(340, 382)
        SimpleButtonSatisTehlukesizlikClose.Name = "SimpleButtonSatisTehlukesizlikClose"
        SimpleButtonSatisTehlukesizlikClose.Size = New Size(90, 30)
        SimpleButtonSatisTehlukesizlikClose.Text = "Çıxış"

        ' The status label starts empty at a fixed 650 by 36 size below the buttons.
        LabelControlSatisTehlukesizlikStatus = New LabelControl()
        LabelControlSatisTehlukesizlikStatus.Appearance.ForeColor = Color.Navy
        LabelControlSatisTehlukesizlikStatus.Appearance.Options.UseForeColor = True
        LabelControlSatisTehlukesizlikStatus.AutoSizeMode = LabelAutoSizeMode.None
        LabelControlSatisTehlukesizlikStatus.Location = New Point(25, 430)
        LabelControlSatisTehlukesizlikStatus.Size = New Size(650, 36)
        LabelControlSatisTehlukesizlikStatus.Text = ""

        TabPageSatisTehlukesizlik.Controls.Add(titleLabel)
        TabPageSatisTehlukesizlik.Controls.Add(titleHint)
        TabPageSatisTehlukesizlik.Controls.Add(cashPaymentLabel)
        TabPageSatisTehlukesizlik.Controls.Add(ComboCashPaymentShortcut)
        TabPageSatisTehlukesizlik.Controls.Add(receiptPaymentLabel)
        TabPageSatisTehlukesizlik.Controls.Add(ComboReceiptPaymentShortcut)
        TabPageSatisTehlukesizlik.Controls.Add(policyLabel)
        TabPageSatisTehlukesizlik.Controls.Add(ComboReceiptlessPolicy)
        TabPageSatisTehlukesizlik.Controls.Add(receiptlessLabel)
        TabPageSatisTehlukesizlik.Controls.Add(ComboReceiptlessShortcut)
        TabPageSatisTehlukesizlik.Controls.Add(LabelControlSatisTehlukesizlikHint)
        TabPageSatisTehlukesizlik.Controls.Add(SimpleButtonSatisTehlukesizlikSave)
        TabPageSatisTehlukesizlik.Controls.Add(SimpleButtonSatisTehlukesizlikDefaults)
        TabPageSatisTehlukesizlik.Controls.Add(SimpleButtonSatisTehlukesizlikClose)
        TabPageSatisTehlukesizlik.Controls.Add(LabelControlSatisTehlukesizlikStatus)
        TabControl1.Controls.Add(TabPageSatisTehlukesizlik)
    End Sub

    ''' <summary>
    ''' Every setting combo is 22 pixels high at the given location and width. DisableTextEditor
    ''' prevents typing, so the value can only be one of the listed items.
    ''' </summary>
    Private Function CreateSettingCombo(location As Point, width As Integer) As ComboBoxEdit
        Dim combo As New ComboBoxEdit()
        combo.Location = location
        combo.Size = New Size(width, 22)
        combo.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
        Return combo
    End Function

    ''' <summary>
    ''' The list is cleared first, so refilling replaces items instead of appending. The option
    ''' objects themselves are stored, so their Id can be read back later by SelectSettingCombo and
    ''' SelectedSettingOptionId.
    ''' </summary>
    Private Sub FillSettingCombo(combo As ComboBoxEdit, options As IEnumerable(Of PerakendeSettingOption))
        combo.Properties.Items.Clear()
        For Each [option] As PerakendeSettingOption In options
            combo.Properties.Items.Add([option])
        Next
    End Sub

    ''' <summary>
    ''' Selects the first item whose Id matches optionId ignoring case, so "abc" matches an option
    ''' with Id "ABC". If nothing matches, including a Nothing id, the first item is selected
    ''' instead. An empty combo is left unchanged.
    ''' </summary>
    Private Sub SelectSettingCombo(combo As ComboBoxEdit, optionId As String)
        For i As Integer = 0 To combo.Properties.Items.Count - 1
            Dim [option] As PerakendeSettingOption = TryCast(combo.Properties.Items(i), PerakendeSettingOption)
            If [option] IsNot Nothing AndAlso String.Equals([option].Id, optionId, StringComparison.OrdinalIgnoreCase) Then
                combo.SelectedIndex = i
                Return
            End If
        Next

        If combo.Properties.Items.Count > 0 Then combo.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Returns the fallback when nothing is selected or the selected item is not a
    ''' PerakendeSettingOption. Otherwise it returns the option's Id.
    ''' </summary>
    Private Function SelectedSettingOptionId(combo As ComboBoxEdit, fallback As String) As String
        Dim [option] As PerakendeSettingOption = TryCast(combo.SelectedItem, PerakendeSettingOption)
        If [option] Is Nothing Then Return fallback
        Return [option].Id
    End Function

    ''' <summary>
    ''' A Nothing settings object is replaced by LegacyDefaults so every combo still gets a value.
    ''' Each combo then takes its matching id or falls back to its first item.
    ''' SatisTehlukesizlikKontrolleriniYenile runs only after all four selections are in place.
    ''' </summary>
    Private Sub ApplySatisTehlukesizlikSettingsToUi(settings As PerakendeSatisInteractionSettings)
        If settings Is Nothing Then settings = PerakendeSatisInteractionSettingsService.LegacyDefaults()

        SelectSettingCombo(ComboCashPaymentShortcut, settings.CashPaymentShortcut)
        SelectSettingCombo(ComboReceiptPaymentShortcut, settings.ReceiptPaymentShortcut)
        SelectSettingCombo(ComboReceiptlessShortcut, settings.ReceiptlessPaymentShortcut)
        SelectSettingCombo(ComboReceiptlessPolicy, settings.ReceiptlessSalePolicy)
        SatisTehlukesizlikKontrolleriniYenile()
    End Sub

    ''' <summary>
    ''' Reads a new settings object from the four combos. A combo with no selection, such as an
    ''' empty one, gives the matching LegacyDefaults value instead of Nothing.
    ''' </summary>
    Private Function ReadSatisTehlukesizlikSettingsFromUi() As PerakendeSatisInteractionSettings
        Dim defaults As PerakendeSatisInteractionSettings = PerakendeSatisInteractionSettingsService.LegacyDefaults()
        Return New PerakendeSatisInteractionSettings() With {
            .CashPaymentShortcut = SelectedSettingOptionId(ComboCashPaymentShortcut, defaults.CashPaymentShortcut),
            .ReceiptPaymentShortcut = SelectedSettingOptionId(ComboReceiptPaymentShortcut, defaults.ReceiptPaymentShortcut),
            .ReceiptlessPaymentShortcut = SelectedSettingOptionId(ComboReceiptlessShortcut, defaults.ReceiptlessPaymentShortcut),
            .ReceiptlessSalePolicy = SelectedSettingOptionId(ComboReceiptlessPolicy, defaults.ReceiptlessSalePolicy)
        }
    End Function

End Class
