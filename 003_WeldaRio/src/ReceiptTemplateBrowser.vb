Imports System.ComponentModel
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports FastReport
Imports FastReport.Preview

''' <summary>
''' Satış qəbzləri üçün şablonları bir yerdə seçmək/yoxlamaq və dizayn etmək üçün istifadə olunan daxili idarəetmə.
''' </summary>
Public Class ReceiptTemplateBrowser
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Raised only from ApplySelectedTemplate, when the user picks an entry whose stored path
    ''' differs from the current one. Reloading the list never raises it, because _loadingTemplates
    ''' is set while the selection is being restored.
    ''' </summary>
    Public Event TemplateSelected As EventHandler(Of ReceiptTemplateSelectedEventArgs)
    ''' <summary>
    ''' Raised after the rename call reports a change. If a handler throws, RenameButton_Click tries
    ''' to roll the file rename back and reports an error, so handlers must finish updating saved
    ''' settings before returning.
    ''' </summary>
    Public Event TemplateRenamed As EventHandler(Of ReceiptTemplateRenamedEventArgs)

    ''' <summary>
    ''' One combo entry per layout file. FullPath is what FastReport loads, StoredPath is the
    ''' relative form compared with the saved choice, and ToString supplies the text the combo
    ''' shows.
    ''' </summary>
    Private NotInheritable Class ReceiptTemplateItem
        Public ReadOnly Property FullPath As String
        Public ReadOnly Property StoredPath As String
        Public ReadOnly Property DisplayName As String

        Public Sub New(filePath As String)
            FullPath = filePath
            ' StoredPath is always "Qebzler\" plus the file name, whatever folder the file was
            ' actually found in. TemplatePathsMatch therefore also falls back to comparing bare
            ' file names.
            StoredPath = Path.Combine("Qebzler", Path.GetFileName(filePath))
            DisplayName = FriendlyName(Path.GetFileNameWithoutExtension(filePath))
        End Sub

        Public Overrides Function ToString() As String
            Return DisplayName
        End Function

        ''' <summary>
        ''' Turns a file name without extension into a shorter label. For example,
        ''' "qebzRetailA4_01_Klassik" becomes "A4  •  01 Klassik", and "qebz2_Kassa" becomes
        ''' "Kassa".
        ''' </summary>
        Private Shared Function FriendlyName(fileName As String) As String
            Dim result As String

            ' The prefix tests ignore case, but the Replace in the last branch is case-sensitive
            ' and removes every "qebz" in the name, not just a leading one.
            If fileName.StartsWith("qebzRetailA4_", StringComparison.OrdinalIgnoreCase) Then
                result = "A4  •  " & fileName.Substring("qebzRetailA4_".Length)
            ElseIf fileName.StartsWith("qebzRetailPOS", StringComparison.OrdinalIgnoreCase) Then
                result = "POS  •  " & fileName.Substring("qebzRetailPOS".Length)
            ElseIf fileName.StartsWith("qebzPremium", StringComparison.OrdinalIgnoreCase) Then
                result = "POS  •  " & fileName.Substring("qebzPremium".Length)
            Else
                result = fileName.Replace("qebz", String.Empty)
            End If

            ' Leading digits, underscores and hyphens are stripped. This mostly matters in the
            ' last branch, because the A4 and POS branches start with a letter. For example,
            ' "qebz_58mm" gives "_58mm" after the replace and "mm" after the trim.
            result = result.TrimStart("0"c, "1"c, "2"c, "3"c, "4"c, "5"c, "6"c, "7"c, "8"c, "9"c, "_"c, "-"c)
            result = result.Replace("_", " ").Trim()

            ' A name made only of the prefix and digits, such as "qebz123", would end up empty, so
            ' the raw file name is shown instead.
            If String.IsNullOrWhiteSpace(result) Then
                result = fileName
            End If

            Return result
        End Function
    End Class

    ''' <summary>
    ''' All controls are created once in the constructor; later methods only refill the list, swap
    ''' the report and change the status text.
    ''' </summary>
    Private ReadOnly _templateSelector As DevExpress.XtraEditors.ComboBoxEdit
    Private ReadOnly _previewControl As PreviewControl
    Private ReadOnly _statusLabel As DevExpress.XtraEditors.LabelControl
    Private ReadOnly _designButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _renameButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _openFolderButton As DevExpress.XtraEditors.SimpleButton
    Private ReadOnly _refreshButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' One report instance is reused for every preview, with ConfigureReport clearing it before
    ''' each load. The designer uses its own short-lived report instead.
    ''' </summary>
    Private ReadOnly _previewReport As Report
    ''' <summary>
    ''' Built once and registered into every report this control loads, so previews and the designer
    ''' see the same sample sale. It is released in Dispose.
    ''' </summary>
    Private ReadOnly _sampleData As setqebz
    ''' <summary>
    ''' Holds the stored path of the active template. It is set by LoadTemplates,
    ''' ApplySelectedTemplate and a successful rename, and it decides whether a new selection counts
    ''' as a change.
    ''' </summary>
    Private _currentStoredPath As String
    ''' <summary>
    ''' True while LoadTemplates refills the list and restores the selection, so that
    ''' SelectedIndexChanged neither previews nor raises TemplateSelected for a programmatic change.
    ''' </summary>
    Private _loadingTemplates As Boolean

    Public Sub New()
        MyBase.New()

        BackColor = Color.White
        _previewReport = New Report()
        _sampleData = BuildSampleData()

        Dim header As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Top,
            .Height = 82,
            .BorderStyle = BorderStyles.NoBorder,
            .BackColor = Color.FromArgb(248, 250, 252)
        }

        Dim titleLabel As New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Top,
            .Height = 30,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = "Qəbz şablonu",
            .Padding = New Padding(14, 7, 8, 2)
        }
        titleLabel.Appearance.Font = New Font("Segoe UI", 10, FontStyle.Bold)
        titleLabel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        titleLabel.Appearance.Options.UseFont = True
        titleLabel.Appearance.Options.UseForeColor = True

        ' Five columns: the selector takes all remaining width and each button gets a fixed width,
        ' in the order the controls are added below.
        Dim toolbar As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 5,
            .RowCount = 1,
            .Padding = New Padding(12, 2, 12, 10),
            .BackColor = Color.Transparent
        }
        toolbar.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        toolbar.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 122))
        toolbar.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 150))
        toolbar.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 168))
        toolbar.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 104))
        toolbar.RowStyles.Add(New RowStyle(SizeType.Percent, 100))

        Dim templateSelector As New DevExpress.XtraEditors.ComboBoxEdit With {
            .Dock = DockStyle.Fill,
            .Margin = New Padding(0, 1, 10, 1)
        }
        templateSelector.Cursor = Cursors.Hand
        _templateSelector = templateSelector
        ' The text box is disabled, so the value can only come from the list and SelectedItem is
        ' either a ReceiptTemplateItem or Nothing.
        _templateSelector.Properties.TextEditStyle = TextEditStyles.DisableTextEditor
        _templateSelector.Properties.DropDownRows = 18
        _templateSelector.Properties.Appearance.Font = New Font("Segoe UI", 10, FontStyle.Bold)
        _templateSelector.Properties.Appearance.ForeColor = Color.FromArgb(30, 41, 59)
        _templateSelector.Properties.Appearance.Options.UseFont = True
        _templateSelector.Properties.Appearance.Options.UseForeColor = True
        _templateSelector.Properties.AppearanceDropDown.Font = New Font("Segoe UI", 9.5, FontStyle.Regular)
        _templateSelector.Properties.AppearanceDropDown.Options.UseFont = True
        AddHandler _templateSelector.SelectedIndexChanged, AddressOf TemplateSelector_SelectedIndexChanged

        _designButton = CreateActionButton("Dizaynı aç", Color.FromArgb(79, 70, 229))
        _renameButton = CreateActionButton("Adını dəyiş", Color.FromArgb(2, 132, 199))
        _openFolderButton = CreateActionButton("Şablonlar qovluğu", Color.FromArgb(5, 150, 105))
        _refreshButton = CreateActionButton("Yenilə", Color.FromArgb(71, 85, 105))

        toolbar.Controls.Add(_templateSelector, 0, 0)
        toolbar.Controls.Add(_designButton, 1, 0)
        toolbar.Controls.Add(_renameButton, 2, 0)
        toolbar.Controls.Add(_openFolderButton, 3, 0)
        toolbar.Controls.Add(_refreshButton, 4, 0)

        AddHandler _designButton.Click, AddressOf DesignButton_Click
        AddHandler _renameButton.Click, AddressOf RenameButton_Click
        AddHandler _openFolderButton.Click, AddressOf OpenFolderButton_Click
        AddHandler _refreshButton.Click, AddressOf RefreshButton_Click

        ' The Fill toolbar is added before the Top title. WinForms docks controls in reverse order
        ' of addition, so the title claims its strip first and the toolbar takes the rest. The
        ' same order is used for the preview card and the root controls.
        header.Controls.Add(toolbar)
        header.Controls.Add(titleLabel)

        Dim previewCard As New DevExpress.XtraEditors.PanelControl With {
            .Dock = DockStyle.Fill,
            .BorderStyle = BorderStyles.NoBorder,
            .Padding = New Padding(10),
            .BackColor = Color.White
        }

        _statusLabel = New DevExpress.XtraEditors.LabelControl With {
            .Dock = DockStyle.Top,
            .Height = 34,
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Text = "Yuxarıdakı seçimdən qəbz şablonunu seçin — önizləmə dərhal yenilənəcək",
            .Padding = New Padding(6, 6, 6, 4)
        }
        _statusLabel.Appearance.Font = New Font("Segoe UI", 9, FontStyle.Bold)
        _statusLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        _statusLabel.Appearance.Options.UseFont = True
        _statusLabel.Appearance.Options.UseForeColor = True

        Dim preview As New PreviewControl With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(241, 245, 249),
            .ToolbarVisible = False,
            .StatusbarVisible = False,
            .Buttons = PreviewButtons.None,
            .UIStyle = FastReport.Utils.UIStyle.VistaGlass
        }
        _previewControl = preview

        previewCard.Controls.Add(_previewControl)
        previewCard.Controls.Add(_statusLabel)

        Controls.Add(previewCard)
        Controls.Add(header)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from the template folder and reselects the entry matching
    ''' currentStoredPath. It never falls back to another file when no match exists. It can run
    ''' before the handle exists; the preview is then deferred until OnHandleCreated.
    ''' </summary>
    Public Sub LoadTemplates(currentStoredPath As String)
        _currentStoredPath = NormalizeStoredPath(currentStoredPath)
        ' The flag is raised before the items are cleared, since clearing can also fire a
        ' selection change. Every early return below lowers it again.
        _loadingTemplates = True
        ' The old preview is wiped first, so nothing from a previous list stays on screen if no
        ' entry ends up selected.
        _previewReport.Clear()
        _previewControl.Clear()

        _templateSelector.Properties.Items.Clear()

        Dim folder = ResolveTemplateDirectory()

        If Not Directory.Exists(folder) Then
            _loadingTemplates = False
            ShowStatus("Qəbzlər qovluğu tapılmadı: " & folder, True)
            Return
        End If

        Dim files = Directory.GetFiles(folder, "*.frx", SearchOption.TopDirectoryOnly)
        ' Files are sorted by name, ignoring case under the current culture, so the combo order is
        ' stable between refreshes.
        Array.Sort(files, StringComparer.CurrentCultureIgnoreCase)

        For Each filePath In files
            ' Only files that reference the receipt product data are listed. Other .frx layouts in
            ' the same folder are skipped.
            If IsSaleReceiptTemplate(filePath) Then
                _templateSelector.Properties.Items.Add(New ReceiptTemplateItem(filePath))
            End If
        Next

        If _templateSelector.Properties.Items.Count = 0 Then
            _loadingTemplates = False
            ShowStatus("Satış qəbzinə uyğun dizayn tapılmadı.", True)
            Return
        End If

        Dim selectedIndex = FindCurrentTemplateIndex(_currentStoredPath)
        ' -1 leaves nothing selected when the saved template is missing. Because the flag is still
        ' set, this assignment raises no event.
        _templateSelector.SelectedIndex = selectedIndex
        _loadingTemplates = False

        If selectedIndex >= 0 Then
            PreviewSelectedTemplate()
        Else
            ' The two messages separate "nothing saved yet" from "saved file no longer present".
            ' In both cases the selection stays empty.
            ShowStatus(If(String.IsNullOrWhiteSpace(_currentStoredPath),
                          "Qəbz şablonunu seçib «Printer və şablonu yadda saxla» düyməsinə basın.",
                          "Saxlanmış şablon tapılmadı: " & Path.GetFileName(_currentStoredPath) & ". Başqa şablona keçilmədi."), True)
        End If
    End Sub

    ''' <summary>
    ''' PreviewSelectedTemplate does nothing until a handle exists, so a selection restored earlier
    ''' by LoadTemplates is previewed here once the control is created.
    ''' </summary>
    Protected Overrides Sub OnHandleCreated(e As EventArgs)
        MyBase.OnHandleCreated(e)
        PreviewSelectedTemplate()
    End Sub

    ''' <summary>
    ''' Only the report and sample data are released here. Child controls are disposed by the base
    ''' class.
    ''' </summary>
    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then
            _previewReport.Dispose()
            _sampleData.Dispose()
        End If

        MyBase.Dispose(disposing)
    End Sub

    Private Shared Function CreateActionButton(caption As String, buttonColor As Color) As DevExpress.XtraEditors.SimpleButton
        Dim actionButton As New DevExpress.XtraEditors.SimpleButton With {
            .Text = caption,
            .Dock = DockStyle.Fill,
            .Margin = New Padding(3)
        }
        actionButton.Cursor = Cursors.Hand
        With actionButton.Appearance
            .BackColor = buttonColor
            .BorderColor = buttonColor
            .ForeColor = Color.White
            .Font = New Font("Segoe UI", 8.5, FontStyle.Bold)
            .Options.UseBackColor = True
            .Options.UseBorderColor = True
            .Options.UseForeColor = True
            .Options.UseFont = True
        End With
        Return actionButton
    End Function

    ''' <summary>
    ''' Preview runs before apply, so when the choice changed, the "Seçildi" status replaces the
    ''' preview status. Re-picking the current template leaves the preview status shown.
    ''' </summary>
    Private Sub TemplateSelector_SelectedIndexChanged(sender As Object, e As EventArgs)
        If _loadingTemplates Then
            Return
        End If

        PreviewSelectedTemplate()
        ApplySelectedTemplate()
    End Sub

    Private Sub DesignButton_Click(sender As Object, e As EventArgs)
        Dim item = SelectedTemplate()

        If item Is Nothing Then
            Return
        End If

        Try
            ' A separate report is used so the designer does not alter the preview report. It is
            ' disposed once Design returns, and the preview is not rebuilt afterwards.
            Using designReport As New Report()
                ' Passing Nothing as the preview control leaves the designer with no link to the
                ' embedded preview.
                ConfigureReport(designReport, item.FullPath, Nothing)
                designReport.Design()
            End Using
        Catch ex As Exception
            ShowStatus("Dizayn açıla bilmədi: " & ex.Message, True)
        End Try
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs)
        ' Reloads using the current stored path, so a choice made since the last load is kept if
        ' its file still exists.
        LoadTemplates(_currentStoredPath)
    End Sub

    Private Sub OpenFolderButton_Click(sender As Object, e As EventArgs)
        Try
            ReceiptTemplateFileService.OpenTemplateDirectory()
        Catch ex As Exception
            ShowStatus("Şablonlar qovluğu açıla bilmədi: " & ex.Message, True)
        End Try
    End Sub

    Private Sub RenameButton_Click(sender As Object, e As EventArgs)
        Dim item = SelectedTemplate()

        If item Is Nothing Then
            ShowStatus("Əvvəlcə adı dəyişdiriləcək şablonu seçin.", True)
            Return
        End If

        Dim currentName = Path.GetFileNameWithoutExtension(item.FullPath)
        Dim newName = XtraInputBox.Show(
            "Yeni şablon adını yazın. Fayl uzantısını yazmağa ehtiyac yoxdur.",
            "Qəbz şablonunun adını dəyiş",
            currentName)

        ' Nothing from the input box is taken as a cancel and changes nothing. An unchanged name
        ' reaches the service and comes back with Changed set to False.
        If newName Is Nothing Then
            Return
        End If

        Dim renameResult As ReceiptTemplateRenameResult = Nothing

        Try
            renameResult = ReceiptTemplateFileService.RenameTemplate(item.FullPath, newName)

            If Not renameResult.Changed Then
                ShowStatus("Şablonun adı dəyişməyib.", False)
                Return
            End If

            Try
                ' The rename is already done on disk at this point. Listeners get both the old and
                ' new stored and full paths so they can update whatever refers to the old name.
                RaiseEvent TemplateRenamed(Me, New ReceiptTemplateRenamedEventArgs(
                    renameResult.OldStoredPath,
                    renameResult.NewStoredPath,
                    renameResult.OldFullPath,
                    renameResult.NewFullPath))
            Catch eventEx As Exception
                Try
                    ' A failed listener means settings may still point at the old name, so the
                    ' file is moved back. If that also fails, both errors travel together in an
                    ' AggregateException.
                    ReceiptTemplateFileService.RollbackRename(renameResult)
                Catch rollbackEx As Exception
                    Throw New InvalidOperationException(
                        "Şablonun adı dəyişdirildi, lakin aktiv seçim yenilənmədi və əvvəlki ad geri qaytarıla bilmədi. Qebzler qovluğunu yoxlayın.",
                        New AggregateException(eventEx, rollbackEx))
                End Try

                ' This throw and the one above are caught by the outer Catch, which shows the
                ' message in the status label and in a warning box.
                Throw New InvalidOperationException(
                    "Aktiv qəbz seçimi yenilənmədiyi üçün şablon əvvəlki adına qaytarıldı.",
                    eventEx)
            End Try

            ' The new stored path becomes current before the reload, so LoadTemplates reselects
            ' the renamed file rather than showing it as missing.
            _currentStoredPath = renameResult.NewStoredPath
            LoadTemplates(_currentStoredPath)
            ' Set after LoadTemplates, so it replaces the preview status that the reload just
            ' wrote.
            ShowStatus("Şablonun adı dəyişdirildi: " & Path.GetFileNameWithoutExtension(renameResult.NewFullPath), False)
        Catch ex As Exception
            ShowStatus("Şablonun adı dəyişdirilə bilmədi: " & ex.Message, True)
            XtraMessageBox.Show("Şablonun adı dəyişdirilə bilmədi:" & Environment.NewLine & ex.Message,
                                "SelviRo", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub ApplySelectedTemplate()
        Dim item = SelectedTemplate()

        If item Is Nothing Then
            Return
        End If

        ' Both sides are normalized before comparing, so "Qebzler/a.frx" and "Qebzler\a.frx" count
        ' as the same template and no event is raised.
        If String.Equals(NormalizeStoredPath(_currentStoredPath), NormalizeStoredPath(item.StoredPath), StringComparison.OrdinalIgnoreCase) Then
            Return
        End If

        _currentStoredPath = item.StoredPath

        RaiseEvent TemplateSelected(Me, New ReceiptTemplateSelectedEventArgs(item.StoredPath, item.FullPath))

        ShowStatus("Seçildi: " & item.DisplayName & " — yuxarıdakı «Printer və şablonu yadda saxla» düyməsinə basın.", False)
    End Sub

    ''' <summary>
    ''' Builds the preview for the selected entry. Any load or prepare failure is shown in the
    ''' status label instead of being thrown, so a broken layout file does not stop the panel.
    ''' </summary>
    Private Sub PreviewSelectedTemplate()
        If Not IsHandleCreated Then
            Return
        End If

        Dim item = SelectedTemplate()

        If item Is Nothing Then
            Return
        End If

        Try
            ConfigureReport(_previewReport, item.FullPath, _previewControl)
            _previewReport.Prepare()
            ' ShowPrepared draws into _previewControl because ConfigureReport assigned it as the
            ' report's Preview. The zoom is then reset to match the "100%" in the status text.
            _previewReport.ShowPrepared()
            _previewControl.Zoom = 1.0F
            ShowStatus("Baxış: " & item.DisplayName & "   •   Ölçü: 100%", False)
        Catch ex As Exception
            ShowStatus("Önizləmə hazırlanmadı: " & ex.Message, True)
        End Try
    End Sub

    ''' <summary>
    ''' Clears and reloads the target report, then registers the sample data under the name
    ''' "Setqebz". IsSaleReceiptTemplate searches for that same name in layout files, so the two
    ''' must stay in step.
    ''' </summary>
    Private Sub ConfigureReport(targetReport As Report, filePath As String, preview As PreviewControl)
        targetReport.Clear()
        targetReport.Load(filePath)
        targetReport.RegisterData(_sampleData, "Setqebz")
        targetReport.Preview = preview

        ' Each sample table's data source is looked up by table name and enabled. Tables the
        ' loaded layout has no source for are skipped.
        For Each table As DataTable In _sampleData.Tables
            Dim source = targetReport.GetDataSource(table.TableName)

            If source IsNot Nothing Then
                source.Enabled = True
            End If
        Next
    End Sub

    Private Function SelectedTemplate() As ReceiptTemplateItem
        Return TryCast(_templateSelector.SelectedItem, ReceiptTemplateItem)
    End Function

    ''' <summary>
    ''' Returns the index of the first entry matching currentPath. It returns -1 for a blank path or
    ''' for no match.
    ''' </summary>
    Private Function FindCurrentTemplateIndex(currentPath As String) As Integer
        If String.IsNullOrWhiteSpace(currentPath) Then
            Return -1
        End If

        For index = 0 To _templateSelector.Properties.Items.Count - 1
            Dim item = TryCast(_templateSelector.Properties.Items(index), ReceiptTemplateItem)

            If item IsNot Nothing AndAlso TemplatePathsMatch(item, currentPath) Then
                Return index
            End If
        Next

        Return -1
    End Function

    ''' <summary>
    ''' Matches on the normalized stored path first, then on the bare file name. So a saved path
    ''' like "D:\x\Qebzler\a.frx" still finds the entry whose StoredPath is "Qebzler\a.frx".
    ''' </summary>
    Private Shared Function TemplatePathsMatch(item As ReceiptTemplateItem, storedPath As String) As Boolean
        Dim normalizedPath = NormalizeStoredPath(storedPath)

        If String.Equals(NormalizeStoredPath(item.StoredPath), normalizedPath, StringComparison.OrdinalIgnoreCase) Then
            Return True
        End If

        Try
            Return String.Equals(Path.GetFileName(item.FullPath), Path.GetFileName(normalizedPath), StringComparison.OrdinalIgnoreCase)
        Catch
            Return False
        End Try
    End Function

    Private Sub ShowStatus(message As String, isError As Boolean)
        _statusLabel.Text = message
        ' Error messages use the red text color; every other message returns to the normal gray.
        _statusLabel.Appearance.ForeColor = If(isError, Color.FromArgb(220, 38, 38), Color.FromArgb(71, 85, 105))
    End Sub

    Private Shared Function ResolveTemplateDirectory() As String
        Return ReceiptTemplateFileService.GetTemplateDirectory()
    End Function

    ''' <summary>
    ''' Reads the whole file as text and checks for either form of reference to the Qebz-Mehsul
    ''' data. A file that cannot be read is treated as not a receipt template.
    ''' </summary>
    Private Shared Function IsSaleReceiptTemplate(filePath As String) As Boolean
        Try
            Dim content = File.ReadAllText(filePath)
            Return content.IndexOf("Setqebz.Qebz-Mehsul", StringComparison.OrdinalIgnoreCase) >= 0 OrElse
                   content.IndexOf("DataSource=""Qebz-Mehsul""", StringComparison.OrdinalIgnoreCase) >= 0
        Catch
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Blank input becomes an empty string, and forward slashes become backslashes, so saved paths
    ''' compare the same whichever separator they use.
    ''' </summary>
    Private Shared Function NormalizeStoredPath(pathValue As String) As String
        If String.IsNullOrWhiteSpace(pathValue) Then
            Return String.Empty
        End If

        Return pathValue.Trim().Replace("/"c, "\"c)
    End Function

    ''' <summary>
    ''' Builds one sample sale: a header row dated today and now, three product lines, and one
    ''' sirket row. Every template therefore previews against identical data.
    ''' </summary>
    Private Shared Function BuildSampleData() As setqebz
        Dim sampleSet As New setqebz()
        Dim day = Date.Today
        Dim tarix = DateTime.Now

        Dim header = sampleSet._Qebz_Basliq.Add_Qebz_BasliqRow(day,
            day,
            tarix,
            "000124",
            "SAT-000124",
            "Nümunə qəbz",
            "Pərakəndə müştəri",
            "Kassa 1",
            "Satış",
            "Nağd",
            12.7D,
            0.5D,
            3.79D,
            2.07D,
            12.2D,
            15D,
            2.8D,
            "CP-124",
            124D,
            124D,
            "0124",
            15D,
            0D,
            0D,
            "869000000124",
            "Admin",
            1,
            1,
            "Nümunə Müştəri",
            "SelviRo Market",
            "+994 50 000 00 00",
            String.Empty,
            "info@samplemarket.example",
            String.Empty,
            0,
            0D,
            0D)

        ' Each product row is given the header row created above, which ties all three lines to
        ' that single sample receipt.
        sampleSet._Qebz_Mehsul.Add_Qebz_MehsulRow(1D,
            18D,
            "869000000001",
            2.5D,
            0D,
            0D,
            1.4D,
            1D,
            0D,
            2.5D,
            header,
            1,
            2.5D,
            0.45D,
            "ədəd",
            1,
            "Corab",
            "M-001",
            String.Empty,
            String.Empty,
            1D,
            "Satıcı",
            1)

        sampleSet._Qebz_Mehsul.Add_Qebz_MehsulRow(2D,
            18D,
            "869000000002",
            3.1D,
            0D,
            0D,
            2D,
            2D,
            0D,
            3.1D,
            header,
            1,
            3.1D,
            1.12D,
            "kq",
            2,
            "Alma",
            "M-002",
            String.Empty,
            String.Empty,
            1D,
            "Satıcı",
            1)

        sampleSet._Qebz_Mehsul.Add_Qebz_MehsulRow(1D,
            18D,
            "869000000003",
            3.5D,
            0D,
            0D,
            2.2D,
            1D,
            0D,
            3.5D,
            header,
            1,
            3.5D,
            0.63D,
            "ədəd",
            3,
            "Su 1.5L",
            "M-003",
            String.Empty,
            String.Empty,
            1D,
            "Satıcı",
            1)

        sampleSet.sirket.AddsirketRow("SelviRo Market", "Bakı şəhəri", "+994 50 000 00 00", String.Empty, "Admin", "1234567890")

        Return sampleSet
    End Function
End Class
