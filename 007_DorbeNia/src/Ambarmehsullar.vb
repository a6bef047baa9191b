Imports System.IO
Imports System.Threading.Tasks
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports System.Data
Imports System.Xml
Imports DevExpress.XtraGrid.Views.Base


''' <summary>
''' Shows each product's stock balance at the end of a chosen day and lets the user narrow the list
''' to all, positive or negative balances. On load the form restyles itself once, loads today's
''' balance on a background thread through AmbarQaliqTarixService.LoadBalance, and merges the result
''' into the typed table behind Anbarqaliq2BindingSource. It then restores the saved grid layout and
''' applies the current filter mode. The three checkboxes act like radio buttons: they feed
''' SetFilter, which sets a row filter on the binding source, rewrites the status label and
''' recomputes the summary cards from the rows that pass. The grid layout is saved to an XML file on
''' close, and the visible rows can be exported to an xlsx file.
''' </summary>
Public Class Ambarmehsullar
    ''' <summary>
    ''' Set only while UpdateCheckboxesByMode is changing the Checked properties, so the
    ''' CheckedChanged handlers return early instead of calling SetFilter again from inside
    ''' SetFilter.
    ''' </summary>
    Private _isUpdatingChecks As Boolean = False
    ''' <summary>
    ''' Starts as Musbet, so the first screen shows only rows with qaliq &gt; 0.
    ''' BuildExcelExportFileName also reads it.
    ''' </summary>
    Private _filterMode As QaliqFilterMode = QaliqFilterMode.Musbet
    Private _isLoaded As Boolean = False
    ''' <summary>
    ''' The day whose end-of-day balance is on screen. It changes only after a load succeeds, so a
    ''' failed load leaves the previous date in the status text and in the export file name.
    ''' </summary>
    Private _selectedDate As Date = Date.Today
    Private _modernThemeApplied As Boolean = False
    Private _headerTitle As LabelControl
    Private _headerSubtitle As LabelControl
    Private _exportExcelButton As SimpleButton
    ''' <summary>
    ''' Exactly three cards, in the order purchase total, sale total, item count.
    ''' LayoutModernSummaryCards refuses any other length.
    ''' </summary>
    Private _summaryCards As Guna.UI2.WinForms.Guna2Panel()

    ''' <summary>
    ''' Hamisi shows every row, Musbet only qaliq &gt; 0, and Menfi only qaliq &lt; 0. A zero
    ''' balance is therefore visible only under Hamisi.
    ''' </summary>
    Public Enum QaliqFilterMode
        Hamisi = 0
        Musbet = 1
        Menfi = 2
    End Enum
    ''' <summary>
    ''' The layout file sits in an xml folder under the startup folder. GridLayoutSaxla creates that
    ''' folder when needed, and GridLayoutYukle deletes the file if it cannot be restored.
    ''' </summary>
    Private ReadOnly layoutFile As String = Path.Combine(Application.StartupPath, "xml", "anbarmehsul.xml")

    ''' <summary>
    ''' The flag makes this run once per form. Running it again would add duplicate header labels, a
    ''' second export button and extra Resize handlers. ResumeLayout sits in Finally so layout
    ''' resumes even if a configure step throws.
    ''' </summary>
    Private Sub ApplyModernTheme()
        If _modernThemeApplied Then Return

        _modernThemeApplied = True
        SuspendLayout()
        Try
            BackColor = Color.FromArgb(243, 246, 251)
            Font = New Font("Segoe UI", 9.0!, FontStyle.Regular)
            ConfigureModernHeader()
            ConfigureModernGrid()
            ConfigureModernSummaryCards()
        Finally
            ResumeLayout(True)
        End Try
    End Sub

    ''' <summary>
    ''' Makes the top panel 132 pixels tall, adds the title and subtitle at runtime, and moves the
    ''' checkboxes to row 72 beneath them. The export button is also created here, so it is Nothing
    ''' until the theme has run, which is why LayoutModernHeader and SetDateLoading test it.
    ''' </summary>
    Private Sub ConfigureModernHeader()
        Guna2GradientPanel1.Height = 132
        Guna2GradientPanel1.FillColor = Color.White
        Guna2GradientPanel1.FillColor2 = Color.White
        Guna2GradientPanel1.BorderColor = Color.FromArgb(226, 232, 240)
        Guna2GradientPanel1.BorderThickness = 1

        _headerTitle = New LabelControl() With {
            .Name = "ModernHeaderTitle",
            .Text = "Anbarda qalan məhsullar",
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Location = New Point(20, 12),
            .Size = New Size(360, 28)
        }
        _headerTitle.Appearance.Font = New Font("Segoe UI", 15.0!, FontStyle.Bold)
        _headerTitle.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        _headerTitle.Appearance.Options.UseFont = True
        _headerTitle.Appearance.Options.UseForeColor = True

        _headerSubtitle = New LabelControl() With {
            .Name = "ModernHeaderSubtitle",
            .Text = "Məhsul qalıqlarını seçilmiş günün sonuna görə izləyin",
            .AutoSizeMode = LabelAutoSizeMode.None,
            .Location = New Point(21, 40),
            .Size = New Size(420, 22)
        }
        _headerSubtitle.Appearance.Font = New Font("Segoe UI", 9.25!, FontStyle.Regular)
        _headerSubtitle.Appearance.ForeColor = Color.FromArgb(100, 116, 139)
        _headerSubtitle.Appearance.Options.UseFont = True
        _headerSubtitle.Appearance.Options.UseForeColor = True

        Guna2GradientPanel1.Controls.Add(_headerTitle)
        Guna2GradientPanel1.Controls.Add(_headerSubtitle)
        _headerTitle.BringToFront()
        _headerSubtitle.BringToFront()

        ConfigureModernCheckBox(Guna2CheckBox3)
        ConfigureModernCheckBox(Guna2CheckBox1)
        ConfigureModernCheckBox(Guna2CheckBox2)
        Guna2CheckBox3.Location = New Point(20, 72)
        Guna2CheckBox1.Location = New Point(154, 72)
        Guna2CheckBox2.Location = New Point(294, 72)

        QaliqTarixiLabel.Appearance.Font = New Font("Segoe UI", 9.0!, FontStyle.Bold)
        QaliqTarixiLabel.Appearance.ForeColor = Color.FromArgb(71, 85, 105)
        QaliqTarixiLabel.Appearance.Options.UseFont = True
        QaliqTarixiLabel.Appearance.Options.UseForeColor = True

        QaliqTarixiDateEdit.Properties.Appearance.Font = New Font("Segoe UI", 9.5!, FontStyle.Regular)
        QaliqTarixiDateEdit.Properties.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        QaliqTarixiDateEdit.Properties.Appearance.Options.UseFont = True
        QaliqTarixiDateEdit.Properties.Appearance.Options.UseForeColor = True
        QaliqTarixiDateEdit.Properties.BorderStyle = BorderStyles.NoBorder
        QaliqTarixiDateEdit.Size = New Size(142, 30)

        TarixiGosterButton.Size = New Size(112, 31)
        TarixiGosterButton.ButtonStyle = BorderStyles.Default
        TarixiGosterButton.Appearance.BackColor = Color.FromArgb(22, 119, 255)
        TarixiGosterButton.Appearance.ForeColor = Color.White
        TarixiGosterButton.Appearance.Font = New Font("Segoe UI", 9.25!, FontStyle.Bold)
        TarixiGosterButton.Appearance.Options.UseBackColor = True
        TarixiGosterButton.Appearance.Options.UseForeColor = True
        TarixiGosterButton.Appearance.Options.UseFont = True

        _exportExcelButton = New SimpleButton() With {
            .Name = "ExportExcelButton",
            .Text = "Excel yarat",
            .Size = New Size(112, 31),
            .ButtonStyle = BorderStyles.Default,
            .Anchor = AnchorStyles.Top Or AnchorStyles.Right
        }
        _exportExcelButton.Appearance.BackColor = Color.FromArgb(16, 185, 129)
        _exportExcelButton.Appearance.ForeColor = Color.White
        _exportExcelButton.Appearance.Font = New Font("Segoe UI", 9.25!, FontStyle.Bold)
        _exportExcelButton.Appearance.Options.UseBackColor = True
        _exportExcelButton.Appearance.Options.UseForeColor = True
        _exportExcelButton.Appearance.Options.UseFont = True
        ' Wired with AddHandler because the button is a plain field, not a WithEvents member the
        ' designer could bind.
        AddHandler _exportExcelButton.Click, AddressOf ExportExcelButton_Click
        Guna2GradientPanel1.Controls.Add(_exportExcelButton)
        _exportExcelButton.BringToFront()

        LabelControl4.AutoSizeMode = LabelAutoSizeMode.None
        LabelControl4.Appearance.Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
        LabelControl4.Appearance.Options.UseFont = True
        LabelControl4.Location = New Point(20, 101)
        LabelControl4.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right

        ' The date controls and export button are placed from the right edge, so they must be
        ' repositioned whenever the panel width changes.
        AddHandler Guna2GradientPanel1.Resize, AddressOf ModernHeader_Resize
        LayoutModernHeader()
    End Sub

    ''' <summary>
    ''' Shared because it touches only the checkbox passed in. It gives all three boxes the same
    ''' accent colours.
    ''' </summary>
    Private Shared Sub ConfigureModernCheckBox(checkBox As Guna.UI2.WinForms.Guna2CheckBox)
        checkBox.Font = New Font("Segoe UI", 9.25!, FontStyle.Regular)
        checkBox.ForeColor = Color.FromArgb(51, 65, 85)
        checkBox.CheckedState.BorderColor = Color.FromArgb(22, 119, 255)
        checkBox.CheckedState.FillColor = Color.FromArgb(22, 119, 255)
        checkBox.UncheckedState.BorderColor = Color.FromArgb(148, 163, 184)
        checkBox.UncheckedState.BorderThickness = 1
        checkBox.UncheckedState.FillColor = Color.White
    End Sub

    Private Sub ModernHeader_Resize(sender As Object, e As EventArgs)
        LayoutModernHeader()
    End Sub

    ''' <summary>
    ''' Places controls from right to left: the button, then the date edit 10 pixels to its left,
    ''' then the label. For an 846-pixel panel, the button lands at 846-20-112=714, the date edit at
    ''' 714-10-142=562, and a 71-wide label at 562-10-71=481. Math.Max(20, …) stops a narrow panel
    ''' from pushing controls to negative x.
    ''' </summary>
    Private Sub LayoutModernHeader()
        Dim rightMargin As Integer = 20
        Dim gap As Integer = 10
        TarixiGosterButton.Location = New Point(Math.Max(20, Guna2GradientPanel1.ClientSize.Width - rightMargin - TarixiGosterButton.Width), 20)
        QaliqTarixiDateEdit.Location = New Point(Math.Max(20, TarixiGosterButton.Left - gap - QaliqTarixiDateEdit.Width), 20)
        QaliqTarixiLabel.Location = New Point(Math.Max(20, QaliqTarixiDateEdit.Left - gap - QaliqTarixiLabel.Width), 26)
        If _exportExcelButton IsNot Nothing Then
            ' Right-aligned with the date button but on the second row, at y 68.
            _exportExcelButton.Location = New Point(Math.Max(20, Guna2GradientPanel1.ClientSize.Width - rightMargin - _exportExcelButton.Width), 68)
        End If
        LabelControl4.Location = New Point(20, 104)
        ' The status label stretches across the panel less 20 pixels each side, never narrower
        ' than 100.
        LabelControl4.Size = New Size(Math.Max(100, Guna2GradientPanel1.ClientSize.Width - 40), 22)
    End Sub

    ''' <summary>
    ''' Overrides the designer's grid fonts and colours. Load calls it before the saved layout is
    ''' restored.
    ''' </summary>
    Private Sub ConfigureModernGrid()
        GridControl1.BackColor = Color.White
        GridControl1.LookAndFeel.UseDefaultLookAndFeel = False
        GridControl1.LookAndFeel.SkinName = "WXI"
        GridView1.Appearance.Empty.BackColor = Color.White
        GridView1.Appearance.Empty.Options.UseBackColor = True
        GridView1.Appearance.HeaderPanel.BackColor = Color.FromArgb(234, 241, 250)
        GridView1.Appearance.HeaderPanel.ForeColor = Color.FromArgb(51, 65, 85)
        GridView1.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.5!, FontStyle.Bold)
        GridView1.Appearance.HeaderPanel.Options.UseBackColor = True
        GridView1.Appearance.HeaderPanel.Options.UseForeColor = True
        GridView1.Appearance.HeaderPanel.Options.UseFont = True
        GridView1.Appearance.Row.BackColor = Color.White
        GridView1.Appearance.Row.ForeColor = Color.FromArgb(30, 41, 59)
        GridView1.Appearance.Row.Font = New Font("Segoe UI", 9.5!, FontStyle.Regular)
        GridView1.Appearance.Row.Options.UseBackColor = True
        GridView1.Appearance.Row.Options.UseForeColor = True
        GridView1.Appearance.Row.Options.UseFont = True
        GridView1.Appearance.EvenRow.BackColor = Color.FromArgb(248, 250, 252)
        GridView1.Appearance.EvenRow.Options.UseBackColor = True
        GridView1.Appearance.HorzLine.BackColor = Color.FromArgb(226, 232, 240)
        GridView1.Appearance.HorzLine.Options.UseBackColor = True
        GridView1.Appearance.FocusedCell.BackColor = Color.Transparent
        GridView1.Appearance.FocusedCell.Options.UseBackColor = True
        GridView1.ColumnPanelRowHeight = 36
        GridView1.RowHeight = 31
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.OptionsView.EnableAppearanceEvenRow = True
        GridView1.OptionsView.ShowIndicator = False
        GridView1.OptionsView.ShowVerticalLines = DefaultBoolean.False
        GridView1.OptionsView.ShowHorizontalLines = DefaultBoolean.True
    End Sub

    ''' <summary>
    ''' Controls.Clear removes the three designer labels from the panel so each can be reparented
    ''' into its own card. LabelControl1, 2 and 3 must stay in this order because UpdateSummaries
    ''' writes purchase, sale and count into them respectively.
    ''' </summary>
    Private Sub ConfigureModernSummaryCards()
        Guna2GradientPanel2.Height = 108
        Guna2GradientPanel2.FillColor = Color.FromArgb(243, 246, 251)
        Guna2GradientPanel2.FillColor2 = Color.FromArgb(243, 246, 251)
        Guna2GradientPanel2.Controls.Clear()

        _summaryCards = {
            CreateSummaryCard(LabelControl1, Color.FromArgb(22, 119, 255)),
            CreateSummaryCard(LabelControl2, Color.FromArgb(16, 185, 129)),
            CreateSummaryCard(LabelControl3, Color.FromArgb(245, 158, 11))
        }

        For Each card In _summaryCards
            Guna2GradientPanel2.Controls.Add(card)
        Next

        AddHandler Guna2GradientPanel2.Resize, AddressOf ModernSummary_Resize
        LayoutModernSummaryCards()
    End Sub

    ''' <summary>
    ''' The value label is docked Fill and added before the accent bar docked Left. WinForms docks
    ''' the later-added, back-most control first, so the bar claims the left 5 pixels and the label
    ''' fills the rest.
    ''' </summary>
    Private Shared Function CreateSummaryCard(valueLabel As LabelControl, accentColor As Color) As Guna.UI2.WinForms.Guna2Panel
        Dim card As New Guna.UI2.WinForms.Guna2Panel() With {
            .BackColor = Color.Transparent,
            .BorderColor = Color.FromArgb(226, 232, 240),
            .BorderRadius = 10,
            .BorderThickness = 1,
            .FillColor = Color.White
        }

        Dim accentBar As New Guna.UI2.WinForms.Guna2Panel() With {
            .Dock = DockStyle.Left,
            .FillColor = accentColor,
            .Width = 5
        }

        valueLabel.AutoSizeMode = LabelAutoSizeMode.None
        valueLabel.Dock = DockStyle.Fill
        ' The 17-pixel left padding keeps text clear of the 5-pixel accent bar.
        valueLabel.Padding = New Padding(17, 0, 10, 0)
        valueLabel.Appearance.Font = New Font("Segoe UI", 11.0!, FontStyle.Bold)
        valueLabel.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        valueLabel.Appearance.Options.UseFont = True
        valueLabel.Appearance.Options.UseForeColor = True
        valueLabel.Appearance.TextOptions.VAlignment = VertAlignment.Center

        card.Controls.Add(valueLabel)
        card.Controls.Add(accentBar)
        Return card
    End Function

    Private Sub ModernSummary_Resize(sender As Object, e As EventArgs)
        LayoutModernSummaryCards()
    End Sub

    ''' <summary>
    ''' Splits the width into three equal cards, and the last card takes whatever is left over. For
    ''' an 846-pixel panel, totalWidth is 846-36-24=786 and cardWidth is 262, so the cards sit at x
    ''' 18, 292 and 566, and the last is 846-18-566=262 wide. A 108-pixel panel gives cards 80
    ''' pixels tall.
    ''' </summary>
    Private Sub LayoutModernSummaryCards()
        If _summaryCards Is Nothing OrElse _summaryCards.Length <> 3 Then Return

        Dim outerMargin As Integer = 18
        Dim cardGap As Integer = 12
        Dim totalWidth As Integer = Math.Max(300, Guna2GradientPanel2.ClientSize.Width - outerMargin * 2 - cardGap * 2)
        Dim cardWidth As Integer = totalWidth \ 3
        Dim cardHeight As Integer = Math.Max(62, Guna2GradientPanel2.ClientSize.Height - 28)
        For i As Integer = 0 To _summaryCards.Length - 1
            Dim x As Integer = outerMargin + i * (cardWidth + cardGap)
            Dim width As Integer = If(i = _summaryCards.Length - 1, Guna2GradientPanel2.ClientSize.Width - outerMargin - x, cardWidth)
            _summaryCards(i).Bounds = New Rectangle(x, 14, Math.Max(90, width), cardHeight)
        Next
    End Sub

    ''' <summary>
    ''' ForceInitialize creates the view's columns before restoring, so the XML can be matched to
    ''' them. A layout file that fails to restore is deleted, so the next start falls back to the
    ''' designer layout. Every error here is swallowed and never reaches Load.
    ''' </summary>
    Private Sub GridLayoutYukle()

        Try

            GridControl1.ForceInitialize()
            If File.Exists(layoutFile) Then
                Try
                    GridControl1.MainView.RestoreLayoutFromXml(layoutFile)
                Catch

                    Try
                        File.Delete(layoutFile)

                    Catch
                    End Try
                End Try
            End If


            ' Clears any filter or find text the restored layout carried. Row filtering is left
            ' entirely to the binding source filter chosen by the checkboxes.
            GridView1.ActiveFilter.Clear()
            GridView1.ClearColumnsFilter()
            GridView1.ActiveFilterString = ""
            GridView1.FindFilterText = ""
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' CreateDirectory does nothing if the folder already exists. Filters are cleared first so the
    ''' saved file never holds a view filter, and any error is ignored so it cannot block closing.
    ''' </summary>
    Private Sub GridLayoutSaxla()
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(layoutFile))

            GridView1.ActiveFilter.Clear()
            GridView1.ClearColumnsFilter()
            GridView1.ActiveFilterString = ""
            GridView1.FindFilterText = ""

            GridControl1.MainView.SaveLayoutToXml(layoutFile)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Order matters: the mode is stored first, then the checkboxes are synced under the guard
    ''' flag, then the filter is applied. Passing refreshTotals False would leave the cards showing
    ''' totals for the previous filter.
    ''' </summary>
    Sub SetFilter(mode As QaliqFilterMode, Optional refreshTotals As Boolean = True)
        _filterMode = mode
        UpdateCheckboxesByMode(mode)
        ApplyFilter(refreshTotals)
    End Sub


    ''' <summary>
    ''' Public entry points that switch the mode and always refresh the totals.
    ''' </summary>
    Public Sub ShowHamisi()
        SetFilter(QaliqFilterMode.Hamisi, True)
    End Sub

    Public Sub ShowMusbet()
        SetFilter(QaliqFilterMode.Musbet, True)
    End Sub

    Public Sub ShowMenfi()
        SetFilter(QaliqFilterMode.Menfi, True)
    End Sub

    ''' <summary>
    ''' Disables every input while a balance is loading, so no second load or export can start
    ''' meanwhile. Only the loading state writes a status text; afterwards ApplyFilter replaces it
    ''' on success, but after a failure the loading message stays until the filter next changes.
    ''' </summary>
    Private Sub SetDateLoading(isLoading As Boolean)
        QaliqTarixiDateEdit.Enabled = Not isLoading
        TarixiGosterButton.Enabled = Not isLoading
        Guna2CheckBox1.Enabled = Not isLoading
        Guna2CheckBox2.Enabled = Not isLoading
        Guna2CheckBox3.Enabled = Not isLoading
        If _exportExcelButton IsNot Nothing Then
            _exportExcelButton.Enabled = Not isLoading
        End If
        Me.UseWaitCursor = isLoading

        If isLoading Then
            LabelControl4.Text = "Seçilmiş tarixə görə qalıq hesablanır..."
            LabelControl4.Appearance.ForeColor = Color.FromArgb(30, 113, 184)
            LabelControl4.Appearance.Options.UseForeColor = True
        End If
    End Sub

    ''' <summary>
    ''' DataRowCount counts only rows passing the current filter, so for example Menfi with no
    ''' negative stock refuses to export. The view is exported as shown, with AutoWidth off so
    ''' columns keep their on-screen widths. AutoWidth is restored in Finally.
    ''' </summary>
    Private Sub ExportExcelButton_Click(sender As Object, e As EventArgs)
        If GridView1.DataRowCount <= 0 Then
            XtraMessageBox.Show(Me, "Excelə çıxarmaq üçün siyahıda məhsul yoxdur.", "Excel yarat", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Using saveFileDialog As New SaveFileDialog()
            saveFileDialog.Title = "Anbar qalıq siyahısını Excel kimi saxla"
            saveFileDialog.Filter = "Excel faylı (*.xlsx)|*.xlsx"
            saveFileDialog.DefaultExt = "xlsx"
            saveFileDialog.AddExtension = True
            saveFileDialog.FileName = BuildExcelExportFileName()
            saveFileDialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            saveFileDialog.RestoreDirectory = True
            saveFileDialog.OverwritePrompt = True

            If Not saveFileDialog.ShowDialog(Me) = DialogResult.OK Then
                Return
            End If

            Dim previousAutoWidth As Boolean = GridView1.OptionsPrint.AutoWidth
            Try
                _exportExcelButton.Enabled = False
                Me.UseWaitCursor = True
                GridView1.OptionsPrint.AutoWidth = False
                GridView1.ExportToXlsx(saveFileDialog.FileName)
                ' Turns an export that silently wrote nothing into the error message below.
                If Not File.Exists(saveFileDialog.FileName) Then
                    Throw New IOException("Excel faylı yaradılmadı.")
                End If
                XtraMessageBox.Show(Me, "Excel faylı yaradıldı:" & Environment.NewLine & saveFileDialog.FileName, "Excel hazırdır", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Catch ex As Exception
                XtraMessageBox.Show(Me, "Excel faylı yaradılmadı:" & Environment.NewLine & ex.Message, "Excel xətası", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Finally
                GridView1.OptionsPrint.AutoWidth = previousAutoWidth
                _exportExcelButton.Enabled = True
                Me.UseWaitCursor = False
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Any mode other than Hamisi or Menfi maps to "musbet". Menfi, for instance, gives
    ''' anbar-qaliq-menfi- followed by _selectedDate as yyyy-MM-dd and .xlsx. The invariant culture
    ''' keeps the date digits independent of the user's locale.
    ''' </summary>
    Private Function BuildExcelExportFileName() As String
        Dim modeText As String = If(_filterMode = QaliqFilterMode.Hamisi, "butun", If(_filterMode = QaliqFilterMode.Menfi, "menfi", "musbet"))
        Return String.Format(System.Globalization.CultureInfo.InvariantCulture, "anbar-qaliq-{0}-{1:yyyy-MM-dd}.xlsx", modeText, _selectedDate)
    End Function

    ''' <summary>
    ''' Saves the grid layout on every close, including after a failed first load.
    ''' </summary>
    Private Sub Ambarmehsullar_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            GridLayoutSaxla()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The three handlers set the filter only when a box becomes checked. Unchecking the current box
    ''' checks it again, so the filter mode is never left empty.
    ''' </summary>
    Private Sub Guna2CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles Guna2CheckBox3.CheckedChanged
        If _isUpdatingChecks Then Return
        If Guna2CheckBox3.Checked Then SetFilter(QaliqFilterMode.Hamisi, True) Else UpdateCheckboxesByMode(_filterMode)
    End Sub

    Private Sub Guna2CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles Guna2CheckBox1.CheckedChanged
        If _isUpdatingChecks Then Return
        If Guna2CheckBox1.Checked Then SetFilter(QaliqFilterMode.Musbet, True) Else UpdateCheckboxesByMode(_filterMode)
    End Sub

    Private Sub Guna2CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles Guna2CheckBox2.CheckedChanged
        If _isUpdatingChecks Then Return
        If Guna2CheckBox2.Checked Then SetFilter(QaliqFilterMode.Menfi, True) Else UpdateCheckboxesByMode(_filterMode)
    End Sub

    ''' <summary>
    ''' Leaves exactly one box checked. The flag is reset in Finally so a failure cannot leave the
    ''' handlers permanently muted.
    ''' </summary>
    Private Sub UpdateCheckboxesByMode(mode As QaliqFilterMode)
        _isUpdatingChecks = True
        Try
            Select Case mode
                Case QaliqFilterMode.Hamisi
                    Guna2CheckBox3.Checked = True
                    Guna2CheckBox1.Checked = False
                    Guna2CheckBox2.Checked = False
                Case QaliqFilterMode.Musbet
                    Guna2CheckBox3.Checked = False
                    Guna2CheckBox1.Checked = True
                    Guna2CheckBox2.Checked = False
                Case QaliqFilterMode.Menfi
                    Guna2CheckBox3.Checked = False
                    Guna2CheckBox1.Checked = False
                    Guna2CheckBox2.Checked = True
            End Select
        Finally
            _isUpdatingChecks = False
        End Try
    End Sub


    ''' <summary>
    ''' Bind the filter as a DataView row expression on the qaliq column; Hamisi removes it
    ''' entirely. The status text always ends with the selected date in dd.MM.yyyy form.
    ''' </summary>
    Private Sub ApplyFilter(Optional refreshTotals As Boolean = True)
        Dim tarixtxt As String = String.Format(" Qalıq tarixi: {0:dd.MM.yyyy} gününün sonu.", _selectedDate)

        Select Case _filterMode
            Case QaliqFilterMode.Hamisi
                Anbarqaliq2BindingSource.RemoveFilter()
                LabelControl4.Text = "Bütün məhsullar siyahıda göstərilir (müsbət, 0 və mənfi qalıqlar)." & tarixtxt
                LabelControl4.Appearance.ForeColor = Color.Blue

            Case QaliqFilterMode.Musbet
                Anbarqaliq2BindingSource.Filter = "qaliq > 0"
                LabelControl4.Text = "Müsbət məhsullar siyahıda göstərilir (qalıq 0-dan böyük olanlar)." & tarixtxt
                LabelControl4.Appearance.ForeColor = Color.Green

            Case QaliqFilterMode.Menfi
                Anbarqaliq2BindingSource.Filter = "qaliq < 0"
                LabelControl4.Text = "Mənfi məhsullar siyahıda göstərilir (qalıq 0-dan kiçik olanlar)." & tarixtxt
                LabelControl4.Appearance.ForeColor = Color.Red

        End Select

        LabelControl4.Appearance.Options.UseForeColor = True

        If refreshTotals Then
            UpdateSummaries()
        End If
    End Sub


    ''' <summary>
    ''' Enumerates the binding source, so only rows passing the current filter are counted and
    ''' totalled. Each row adds price × qaliq, with null treated as 0, so negative stock reduces the
    ''' totals. For example, a row with purchase price 2.5, sale price 4 and qaliq 10, plus a row
    ''' with 1, 1.5 and -3, gives 22 and 35.5 under Hamisi, but 25 and 40 with a count of 1 under
    ''' Musbet.
    ''' </summary>
    Private Sub UpdateSummaries()
        Dim totalAlish As Decimal = 0D
        Dim totalSatish As Decimal = 0D
        Dim cesidSayi As Integer = 0

        cesidSayi = Anbarqaliq2BindingSource.Count

        For Each dvRow As DataRowView In Anbarqaliq2BindingSource
            Dim qaliqV = dvRow("qaliq")
            Dim newAlishV = dvRow("aqiymet")
            Dim newSatishV = dvRow("sqiymet")

            Dim qaliq As Decimal = If(IsDBNull(qaliqV) OrElse qaliqV Is Nothing, 0D, Convert.ToDecimal(qaliqV))
            Dim newAlish As Decimal = If(IsDBNull(newAlishV) OrElse newAlishV Is Nothing, 0D, Convert.ToDecimal(newAlishV))
            Dim newSatish As Decimal = If(IsDBNull(newSatishV) OrElse newSatishV Is Nothing, 0D, Convert.ToDecimal(newSatishV))

            totalAlish += newAlish * qaliq
            totalSatish += newSatish * qaliq
        Next

        LabelControl1.Text = String.Format("Alış cəmi: {0}", FormatAzNumber(totalAlish))
        LabelControl2.Text = String.Format("Satış cəmi: {0}", FormatAzNumber(totalSatish))
        LabelControl3.Text = String.Format("Çeşid sayı: {0}", cesidSayi)
    End Sub

    ''' <summary>
    ''' Tries two Azerbaijani culture names and falls back to the current culture if neither can be
    ''' created. N2 gives two decimals with group separators.
    ''' </summary>
    Private Function FormatAzNumber(value As Decimal) As String
        Dim azCulture As System.Globalization.CultureInfo
        Try
            azCulture = New System.Globalization.CultureInfo("az-Latn-AZ")
        Catch
            Try
                azCulture = New System.Globalization.CultureInfo("az-AZ")
            Catch
                azCulture = System.Globalization.CultureInfo.CurrentCulture
            End Try
        End Try

        Return value.ToString("N2", azCulture)
    End Function

    ''' <summary>
    ''' The theme runs before any data so the summary labels are already in their cards. MaxValue
    ''' keeps the editor from accepting a future day. The layout restore and second ApplyFilter run
    ''' only after a successful load, so the checkboxes and cards match the mode after the restore
    ''' clears view filters.
    ''' </summary>
    Private Async Sub Ambarmehsullar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ApplyModernTheme()
            QaliqTarixiDateEdit.Properties.MaxValue = Date.Today
            QaliqTarixiDateEdit.EditValue = Date.Today
            _selectedDate = Date.Today
            Dim loaded = Await LoadBalanceForDateAsync(_selectedDate)

            If loaded Then
                GridLayoutYukle()
                _isLoaded = True
                UpdateCheckboxesByMode(_filterMode)
                ApplyFilter(True)
            End If

        Catch ex As Exception
            XtraMessageBox.Show(Me, ex.Message, "Qalıq məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when data was merged. A future day is rejected before anything is
    ''' disabled.
    ''' </summary>
    Private Async Function LoadBalanceForDateAsync(reportDate As Date) As Task(Of Boolean)
        Dim selectedDateOnly As Date = reportDate.Date
        If selectedDateOnly > Date.Today Then
            XtraMessageBox.Show(Me, "Gələcək tarix üçün qalıq göstərilə bilməz.", "Qalıq tarixi", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return False
        End If

        SetDateLoading(True)
        Try
            ' The query runs on the thread pool. The code after Await resumes on the UI thread, so
            ' it can touch controls, but the form may have closed in the meantime, hence the
            ' dispose check.
            Dim loadedBalance = Await Task.Run(Function() AmbarQaliqTarixService.LoadBalance(selectedDateOnly))

            If Me.IsDisposed OrElse Me.Disposing Then Return False

            Dim targetTable = Setsatis_raporlar.Anbarqaliq2
            ' Grid updates, list-change events and per-row table notifications are suspended while
            ' the table is refilled, then restored in reverse order in Finally.
            ' ResetBindings(False) tells the grid the data changed but the schema did not.
            GridView1.BeginDataUpdate()
            Anbarqaliq2BindingSource.RaiseListChangedEvents = False
            targetTable.BeginLoadData()

            Try
                targetTable.Clear()
                ' The table is cleared first, so the merge only adds rows.
                ' MissingSchemaAction.Ignore drops result columns that the typed table lacks.
                targetTable.Merge(loadedBalance, False, MissingSchemaAction.Ignore)
            Finally
                targetTable.EndLoadData()
                Anbarqaliq2BindingSource.RaiseListChangedEvents = True
                Anbarqaliq2BindingSource.ResetBindings(False)
                GridView1.EndDataUpdate()
            End Try

            ' Updated only after a successful merge, so the title, date editor and status line all
            ' show the day actually loaded.
            _selectedDate = selectedDateOnly
            QaliqTarixiDateEdit.EditValue = selectedDateOnly
            Me.Text = String.Format("Qalıq məhsullar — {0:dd.MM.yyyy} gününün sonu", selectedDateOnly)
            ApplyFilter(True)
            Return True
        Catch ex As Exception
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                XtraMessageBox.Show(Me, "Qalıq məlumatları oxunmadı:" & Environment.NewLine & ex.Message, "Qalıq məhsullar", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            Return False
        Finally
            ' Inputs are re-enabled on both success and failure, unless the form is already gone.
            If Not Me.IsDisposed AndAlso Not Me.Disposing Then
                SetDateLoading(False)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Time of day is stripped, so the button always loads the end of the calendar day shown.
    ''' </summary>
    Private Async Sub TarixiGosterButton_Click(sender As Object, e As EventArgs) Handles TarixiGosterButton.Click
        Await LoadBalanceForDateAsync(QaliqTarixiDateEdit.DateTime.Date)
    End Sub

    ''' <summary>
    ''' Enter loads the chosen day the same way as the button. Handled and SuppressKeyPress stop the
    ''' key from reaching the editor.
    ''' </summary>
    Private Async Sub QaliqTarixiDateEdit_KeyDown(sender As Object, e As KeyEventArgs) Handles QaliqTarixiDateEdit.KeyDown
        If e.KeyCode = Keys.Enter Then
            e.Handled = True
            e.SuppressKeyPress = True
            Await LoadBalanceForDateAsync(QaliqTarixiDateEdit.DateTime.Date)
        End If
    End Sub

End Class
