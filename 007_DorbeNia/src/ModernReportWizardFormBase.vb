Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraWizard

''' <summary>
''' Provides the shared frame for report wizards. The constructor builds a WizardControl that fills
''' the form, plus a read-only result grid, a summary label and a hidden card panel, and derived
''' forms assemble their pages from the Create and Style helpers. CreateResultPage stacks the export
''' toolbar, summary label, card panel and grid in one column, and keeps the card row so
''' ConfigureResultPresentation can later open or collapse it. After loading data, a derived form
''' calls BindResult, then the Show*Column methods, then FinishResultLayout, wrapping the load in
''' SetBusy and reporting failures through ShowLoadError. The Excel and PDF buttons export the rows
''' the grid view currently shows, and the PDF header also carries the summary and card text.
''' </summary>
Public MustInherit Class ModernReportWizardFormBase
    Inherits XtraForm

    ''' <summary>
    ''' Created once in the constructor and shared with derived forms; the grid, view, label and
    ''' card panel have no parent until CreateResultPage places them.
    ''' </summary>
    Protected ReadOnly ReportWizard As WizardControl
    Protected ReadOnly ResultGrid As GridControl
    Protected ReadOnly ResultView As GridView
    Protected ReadOnly ResultSummaryLabel As Label
    Protected ReadOnly ResultCardPanel As FlowLayoutPanel
    ''' <summary>
    ''' Kept apart from Text because SetBusy rewrites the form caption; message boxes, the save
    ''' dialog, the suggested file name and the PDF header use this unchanged title.
    ''' </summary>
    Private ReadOnly reportTitle As String
    ''' <summary>
    ''' Set by CreateResultPage and resized by ConfigureResultPresentation; it stays Nothing until a
    ''' result page exists, so a presentation set before that only shows or hides the panel and
    ''' leaves the row height alone.
    ''' </summary>
    Private resultCardRow As RowStyle
    ''' <summary>
    ''' Pipe-joined card title and key: value pairs, printed under the summary in the PDF header;
    ''' empty whenever no single-selection card is shown.
    ''' </summary>
    Private resultCardExportText As String = String.Empty

    Protected Sub New(formTitle As String)
        reportTitle = formTitle
        Text = formTitle
        StartPosition = FormStartPosition.CenterParent
        WindowState = FormWindowState.Maximized
        MinimumSize = New Size(1080, 700)
        ShowInTaskbar = False
        MinimizeBox = False
        BackColor = Color.FromArgb(244, 247, 251)
        Font = New Font("Segoe UI", 11.0F, FontStyle.Regular)
        IconOptions.ShowIcon = False
        LookAndFeel.UseDefaultLookAndFeel = False
        ' The default look and feel must be switched off for this form-level skin name to take
        ' effect.
        LookAndFeel.SkinName = "WXI"

        ReportWizard = New WizardControl() With {
            .Dock = DockStyle.Fill,
            .Text = formTitle,
            .WizardStyle = WizardStyle.WizardAero,
            .AllowTransitionAnimation = False,
            .NextText = "İrəli",
            .PreviousText = "Geri",
            .CancelText = "Bağla",
            .FinishText = "Bağla"
        }
        ConfigureWizardAppearance()
        ' Cancel and Finish both just close the form and share one caption, so neither button
        ' commits anything.
        AddHandler ReportWizard.CancelClick, Sub(sender, e) Close()
        AddHandler ReportWizard.FinishClick, Sub(sender, e) Close()
        ' Restyles the navigation buttons whenever the wizard lays them out.
        AddHandler ReportWizard.CustomizeCommandButtons, AddressOf CustomizeCommandButtons
        Controls.Add(ReportWizard)

        ' The grid is built here but not placed; only CreateResultPage adds it to a layout, so a
        ' form without a result page never shows it.
        ResultGrid = New GridControl() With {.Dock = DockStyle.Fill}
        ResultView = New GridView(ResultGrid)
        ResultGrid.MainView = ResultView
        ResultGrid.ViewCollection.Add(ResultView)
        ConfigureBaseGrid()

        ResultSummaryLabel = New Label() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .ForeColor = Color.FromArgb(15, 56, 99),
            .Font = New Font("Segoe UI", 12.0F, FontStyle.Bold),
            .Padding = New Padding(18, 10, 18, 10),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }

        ' Starts hidden; ConfigureResultPresentation makes it visible only for single-selection
        ' results.
        ResultCardPanel = New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(14, 10, 14, 10),
            .WrapContents = True,
            .AutoScroll = True,
            .Visible = False
        }
    End Sub

    ''' <summary>
    ''' Returns a page that is not yet added to the wizard, so callers must add it themselves.
    ''' Finish is off, leaving the result page as the only one that can end the wizard.
    ''' </summary>
    Protected Function CreatePage(title As String, description As String, Optional allowBack As Boolean = True, Optional allowNext As Boolean = True) As WizardPage
        Dim page As New WizardPage With {
            .Text = title,
            .DescriptionText = description,
            .AllowBack = allowBack,
            .AllowNext = allowNext,
            .AllowFinish = False
        }
        Return page
    End Function

    Protected Function CreateResultPage(title As String, description As String) As WizardPage
        ' Next is disabled and Finish enabled, making this the last step; Finish closes the form
        ' through the constructor's handler.
        Dim page As WizardPage = CreatePage(title, description, allowBack:=True, allowNext:=False)
        page.AllowFinish = True
        ' One column and four rows: a 52-pixel toolbar, a 76-pixel summary line, the card row that
        ' starts at zero height, and the grid taking all remaining height.
        Dim root As New TableLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(244, 247, 251),
            .Padding = New Padding(18),
            .ColumnCount = 1,
            .RowCount = 4
        }
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 52.0F))
        root.RowStyles.Add(New RowStyle(SizeType.Absolute, 76.0F))
        ' The row style is kept in a field so ConfigureResultPresentation can change its height
        ' after the page is built.
        resultCardRow = New RowStyle(SizeType.Absolute, 0.0F)
        root.RowStyles.Add(resultCardRow)
        root.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        root.Controls.Add(CreateExportToolbar(), 0, 0)
        root.Controls.Add(ResultSummaryLabel, 0, 1)
        root.Controls.Add(ResultCardPanel, 0, 2)
        ' The shared grid, label and card panel can have only one parent, so calling this method a
        ' second time moves them onto the newer page and repoints resultCardRow.
        root.Controls.Add(ResultGrid, 0, 3)
        page.Controls.Add(root)
        Return page
    End Function

    ''' <summary>
    ''' Rebuilds the card strip from scratch on every call, so repeated calls never pile up cards.
    ''' When singleSelection is False, the strip is cleared, hidden and collapsed, and no export
    ''' text is kept. When it is True, a wide title card comes first, then one narrower card per
    ''' pair, with the export text built alongside: title "Item A" with ("Qty","5") and
    ''' ("Price","2.00") gives "Item A | Qty: 5 | Price: 2.00".
    ''' </summary>
    Protected Sub ConfigureResultPresentation(singleSelection As Boolean,
                                              cardTitle As String,
                                              ParamArray values() As KeyValuePair(Of String, String))
        Dim oldCards(ResultCardPanel.Controls.Count - 1) As Control
        ResultCardPanel.Controls.CopyTo(oldCards, 0)
        ResultCardPanel.Controls.Clear()
        For Each oldCard As Control In oldCards
            Dim oldFont As Font = oldCard.Font
            oldCard.Dispose()
            If oldFont IsNot ResultCardPanel.Font Then oldFont.Dispose()
        Next
        resultCardExportText = String.Empty
        ResultCardPanel.Visible = singleSelection
        If resultCardRow IsNot Nothing Then
            ' 138 pixels fit one row of 92-pixel cards plus their 6-pixel margins and the panel's
            ' 10-pixel vertical padding (124 in all); cards that wrap to a second row are reached
            ' by the panel's scrolling.
            resultCardRow.Height = If(singleSelection, 138, 0)
        End If
        If Not singleSelection Then Exit Sub
        Dim titleLabel As New Label() With {
            .Text = cardTitle,
            .AutoSize = False,
            .Width = 240,
            .Height = 92,
            .Margin = New Padding(6),
            .Padding = New Padding(16, 12, 16, 8),
            .BackColor = Color.FromArgb(232, 242, 255),
            .ForeColor = Color.FromArgb(15, 56, 99),
            .Font = New Font("Segoe UI", 14.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }
        ResultCardPanel.Controls.Add(titleLabel)
        ' The title goes first, so the PDF header reads the title and then the pairs in argument
        ' order.
        Dim exportParts As New List(Of String) From {cardTitle}
        For Each item As KeyValuePair(Of String, String) In values
            Dim valueLabel As New Label() With {
                .Text = item.Key & Environment.NewLine & item.Value,
                .AutoSize = False,
                .Width = 170,
                .Height = 92,
                .Margin = New Padding(6),
                .Padding = New Padding(14, 10, 14, 8),
                .BackColor = Color.FromArgb(248, 250, 252),
                .ForeColor = Color.FromArgb(30, 41, 59),
                .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
                .TextAlign = ContentAlignment.MiddleLeft,
                .AutoEllipsis = True
            }
            ResultCardPanel.Controls.Add(valueLabel)
            exportParts.Add(item.Key & ": " & item.Value)
        Next
        resultCardExportText = String.Join(" | ", exportParts)
    End Sub

    Protected Function CreateContentRoot(Optional paddingSize As Integer = 38) As Panel
        Return New Panel() With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(244, 247, 251),
            .Padding = New Padding(paddingSize)
        }
    End Function

    ''' <summary>
    ''' Fixed-height white box with 32-pixel inner padding, docked to the top of its parent.
    ''' </summary>
    Protected Function CreateCard(Optional height As Integer = 250) As Panel
        Return New Panel() With {
            .Dock = DockStyle.Top,
            .Height = height,
            .BackColor = Color.White,
            .Padding = New Padding(32),
            .BorderStyle = BorderStyle.FixedSingle
        }
    End Function

    ''' <summary>
    ''' Subtitle mode gives a shorter 42-pixel line in a regular, muted font; otherwise the heading
    ''' is 54 pixels tall and bold.
    ''' </summary>
    Protected Function CreateHeading(text As String, Optional subtitle As Boolean = False) As Label
        Return New Label() With {
            .Dock = DockStyle.Top,
            .Height = If(subtitle, 42, 54),
            .Text = text,
            .ForeColor = If(subtitle, Color.FromArgb(71, 85, 105), Color.FromArgb(15, 23, 42)),
            .Font = New Font("Segoe UI", If(subtitle, 11.0F, 15.5F), If(subtitle, FontStyle.Regular, FontStyle.Bold)),
            .TextAlign = ContentAlignment.MiddleLeft,
            .AutoEllipsis = True
        }
    End Function

    Protected Sub StyleRadioGroup(editor As RadioGroup)
        editor.Properties.Appearance.Font = New Font("Segoe UI", 11.5F, FontStyle.Bold)
        editor.Properties.Appearance.ForeColor = Color.FromArgb(30, 41, 59)
        editor.Properties.Appearance.BackColor = Color.FromArgb(248, 250, 252)
        ' DevExpress ignores an appearance value unless its matching Use option is set, hence each
        ' value is paired with its flag.
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.Appearance.Options.UseBackColor = True
        editor.Properties.BorderStyle = BorderStyles.Simple
    End Sub

    ''' <summary>
    ''' Sets separate looks for the normal, disabled and drop-down states, so a lookup a derived
    ''' form disables still reads as disabled and stays legible.
    ''' </summary>
    Protected Sub StyleLookup(editor As LookUpEdit)
        editor.Height = 44
        editor.Properties.Appearance.Font = New Font("Segoe UI", 11.5F, FontStyle.Regular)
        editor.Properties.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        editor.Properties.Appearance.BackColor = Color.White
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.Appearance.Options.UseBackColor = True
        editor.Properties.AppearanceDisabled.Font = New Font("Segoe UI", 11.0F, FontStyle.Regular)
        editor.Properties.AppearanceDisabled.ForeColor = Color.FromArgb(100, 116, 139)
        editor.Properties.AppearanceDisabled.BackColor = Color.FromArgb(241, 245, 249)
        editor.Properties.AppearanceDisabled.Options.UseFont = True
        editor.Properties.AppearanceDisabled.Options.UseForeColor = True
        editor.Properties.AppearanceDisabled.Options.UseBackColor = True
        editor.Properties.AppearanceDropDown.Font = New Font("Segoe UI", 11.0F, FontStyle.Regular)
        editor.Properties.AppearanceDropDown.Options.UseFont = True
        editor.Properties.AppearanceDropDownHeader.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        editor.Properties.AppearanceDropDownHeader.Options.UseFont = True
        editor.Properties.BorderStyle = BorderStyles.Simple
    End Sub

    Protected Sub StyleDateEditor(editor As DateEdit)
        editor.Properties.Appearance.Font = New Font("Segoe UI", 11.5F, FontStyle.Regular)
        editor.Properties.Appearance.ForeColor = Color.FromArgb(15, 23, 42)
        editor.Properties.Appearance.BackColor = Color.White
        editor.Properties.Appearance.Options.UseFont = True
        editor.Properties.Appearance.Options.UseForeColor = True
        editor.Properties.Appearance.Options.UseBackColor = True
        editor.Properties.AppearanceDisabled.Font = New Font("Segoe UI", 11.0F, FontStyle.Regular)
        editor.Properties.AppearanceDisabled.ForeColor = Color.FromArgb(100, 116, 139)
        editor.Properties.AppearanceDisabled.BackColor = Color.FromArgb(241, 245, 249)
        editor.Properties.AppearanceDisabled.Options.UseFont = True
        editor.Properties.AppearanceDisabled.Options.UseForeColor = True
        editor.Properties.AppearanceDisabled.Options.UseBackColor = True
        editor.Properties.BorderStyle = BorderStyles.Simple
    End Sub

    ''' <summary>
    ''' The display format, edit format and mask all use dd.MM.yyyy, so a value is typed, edited and
    ''' shown as day.month.four-digit year.
    ''' </summary>
    Protected Function CreateReportDateEdit(value As Date) As DateEdit
        Dim editor As New DateEdit() With {
            .Dock = DockStyle.Fill,
            .EditValue = value
        }
        ' Adds a drop-down button to the time editor inside the calendar popup.
        editor.Properties.CalendarTimeProperties.Buttons.AddRange(New EditorButton() {
            New EditorButton(ButtonPredefines.Combo)
        })
        editor.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.DisplayFormat.FormatType = FormatType.DateTime
        editor.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.EditFormat.FormatType = FormatType.DateTime
        editor.Properties.MaskSettings.Set("mask", "dd.MM.yyyy")
        StyleDateEditor(editor)
        Return editor
    End Function

    ''' <summary>
    ''' Bottom-left alignment puts the text at the bottom of its cell.
    ''' </summary>
    Protected Shared Function CreateReportFieldLabel(text As String) As Label
        Return New Label() With {
            .Text = text,
            .Dock = DockStyle.Fill,
            .TextAlign = ContentAlignment.BottomLeft,
            .Font = New Font("Segoe UI", 10.5F, FontStyle.Bold),
            .ForeColor = Color.FromArgb(51, 65, 85)
        }
    End Function

    ''' <summary>
    ''' Columns are regenerated from the table and then all hidden, so only the fields a derived
    ''' form reveals with the Show*Column methods appear. Clearing first drops the columns and
    ''' summaries of any previous table. Call this before those methods and before
    ''' FinishResultLayout.
    ''' </summary>
    Protected Sub BindResult(table As DataTable)
        ResultView.Columns.Clear()
        ResultGrid.DataSource = table
        ResultView.PopulateColumns()
        For Each column As GridColumn In ResultView.Columns
            column.Visible = False
        Next
    End Sub

    ''' <summary>
    ''' Does nothing when the table has no field with this name, so a misspelled field just leaves
    ''' no column and throws no error.
    ''' </summary>
    Protected Sub ShowTextColumn(fieldName As String, caption As String, visibleIndex As Integer, width As Integer)
        Dim column As GridColumn = ResultView.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Exit Sub
        column.Caption = caption
        column.Visible = True
        column.VisibleIndex = visibleIndex
        column.Width = width
    End Sub

    ''' <summary>
    ''' formatString is a .NET numeric format used both for the cells and, when addSum is set, for
    ''' the footer total; the footer is visible because ConfigureBaseGrid turns it on.
    ''' </summary>
    Protected Sub ShowNumberColumn(fieldName As String,
                                   caption As String,
                                   visibleIndex As Integer,
                                   width As Integer,
                                   formatString As String,
                                   Optional addSum As Boolean = False)
        Dim column As GridColumn = ResultView.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Exit Sub
        column.Caption = caption
        column.Visible = True
        column.VisibleIndex = visibleIndex
        column.Width = width
        column.DisplayFormat.FormatType = FormatType.Numeric
        column.DisplayFormat.FormatString = formatString
        If addSum Then
            ' Clearing first keeps repeated calls on the same column from stacking several sum
            ' items.
            column.Summary.Clear()
            ' The format is wrapped as a composite pattern; for example, "n2" becomes "{0:n2}".
            column.Summary.Add(SummaryItemType.Sum, fieldName, "{0:" & formatString & "}")
        End If
    End Sub

    ''' <summary>
    ''' Shows the field as a dd.MM.yyyy date; a missing field name is ignored, as in ShowTextColumn.
    ''' </summary>
    Protected Sub ShowDateColumn(fieldName As String,
                                 caption As String,
                                 visibleIndex As Integer,
                                 width As Integer)
        Dim column As GridColumn = ResultView.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Exit Sub
        column.Caption = caption
        column.Visible = True
        column.VisibleIndex = visibleIndex
        column.Width = width
        column.DisplayFormat.FormatType = FormatType.DateTime
        column.DisplayFormat.FormatString = "dd.MM.yyyy"
    End Sub

    ''' <summary>
    ''' Run after all Show*Column calls. Best fit sizes visible columns to their content and can
    ''' replace widths set earlier; a floor of 80 then keeps narrow columns usable, so a best-fit
    ''' width of 55 becomes 80 while 140 stays 140.
    ''' </summary>
    Protected Sub FinishResultLayout()
        ResultView.BestFitColumns()
        For Each column As GridColumn In ResultView.Columns
            If column.Visible Then column.Width = Math.Max(column.Width, 80)
        Next
    End Sub

    ''' <summary>
    ''' Disables the whole wizard, grid and buttons included, while a report computes, and adds a
    ''' suffix to the caption. Each SetBusy(True) needs a matching SetBusy(False), or the form stays
    ''' locked. The caption is rebuilt from the wizard's text, which holds the original title.
    ''' </summary>
    Protected Sub SetBusy(isBusy As Boolean)
        ReportWizard.Enabled = Not isBusy
        Cursor = If(isBusy, Cursors.WaitCursor, Cursors.Default)
        If isBusy Then
            Text = ReportWizard.Text & " — hesablanır..."
        Else
            Text = ReportWizard.Text
        End If
    End Sub

    ''' <summary>
    ''' Shows the exception message under a fixed lead line, titled with the report title; the
    ''' exception is neither rethrown nor logged here.
    ''' </summary>
    Protected Sub ShowLoadError(ex As Exception)
        XtraMessageBox.Show(Me,
                            "Hesabat hazırlanmadı:" & Environment.NewLine & ex.Message,
                            reportTitle,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' With right-to-left flow, the first button added (Excel) sits at the far right and PDF sits
    ''' to its left.
    ''' </summary>
    Private Function CreateExportToolbar() As Control
        Dim toolbar As New FlowLayoutPanel() With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.RightToLeft,
            .WrapContents = False,
            .Padding = New Padding(0, 5, 0, 5),
            .BackColor = Color.FromArgb(244, 247, 251)
        }
        Dim excelButton As SimpleButton = CreateExportButton("Excel export")
        Dim pdfButton As SimpleButton = CreateExportButton("PDF export")
        AddHandler excelButton.Click, AddressOf ExportExcelClick
        AddHandler pdfButton.Click, AddressOf ExportPdfClick
        toolbar.Controls.Add(excelButton)
        toolbar.Controls.Add(pdfButton)
        Return toolbar
    End Function

    ''' <summary>
    ''' Fixed 132x38 size; the 8-pixel left margin spaces the two buttons apart.
    ''' </summary>
    Private Shared Function CreateExportButton(caption As String) As SimpleButton
        Dim button As New SimpleButton() With {
            .Text = caption,
            .Width = 132,
            .Height = 38,
            .Margin = New Padding(8, 0, 0, 0)
        }
        button.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        Return button
    End Function

    ''' <summary>
    ''' RowCount counts the rows the view currently shows, so both an empty result and a find-panel
    ''' search with no matches stop the export before the save dialog opens.
    ''' </summary>
    Private Sub ExportPdfClick(sender As Object, e As EventArgs)
        If ResultView.RowCount <= 0 Then
            ShowExportInfo("PDF yaratmaq üçün məlumat yoxdur.")
            Exit Sub
        End If
        Dim path As String = AskExportPath("PDF faylı (*.pdf)|*.pdf", "pdf")
        ' An empty path means the dialog was cancelled.
        If String.IsNullOrWhiteSpace(path) Then Exit Sub
        Try
            ' With print auto-width off, the export keeps the grid's column widths instead of
            ' squeezing every column into the page width.
            ResultView.OptionsPrint.AutoWidth = False
            Using printingSystem As New PrintingSystem()
                Using link As New PrintableComponentLink(printingSystem)
                    link.Component = ResultGrid
                    ' The three entries fill the left, centre and right slots of every page
                    ' header: the title, the summary with the card text on a second line, and the
                    ' export time.
                    Dim headerArea As New PageHeaderArea()
                    headerArea.Content.Add(reportTitle)
                    headerArea.Content.Add(ResultSummaryLabel.Text & If(String.IsNullOrWhiteSpace(resultCardExportText), String.Empty, Environment.NewLine & resultCardExportText))
                    headerArea.Content.Add(Date.Now.ToString("dd.MM.yyyy HH:mm", CultureInfo.CurrentCulture))
                    headerArea.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
                    headerArea.LineAlignment = DevExpress.XtraPrinting.BrickAlignment.Near
                    link.PageHeaderFooter = New PageHeaderFooter(headerArea, Nothing)
                    link.Landscape = True
                    ' The document must be built before it can be exported. The Using blocks
                    ' dispose the printing objects even when export throws, and the Catch reports
                    ' the error in a message box.
                    link.CreateDocument()
                    link.ExportToPdf(path)
                End Using
            End Using
            ShowExportInfo("PDF hazırlandı:" & Environment.NewLine & path)
        Catch ex As Exception
            ShowExportInfo("PDF hazırlanmadı:" & Environment.NewLine & ex.Message)
        End Try
    End Sub

    Private Sub ExportExcelClick(sender As Object, e As EventArgs)
        ' Same guard as the PDF export: with no visible rows, no file is offered.
        If ResultView.RowCount <= 0 Then
            ShowExportInfo("Excel yaratmaq üçün məlumat yoxdur.")
            Exit Sub
        End If
        Dim path As String = AskExportPath("Excel faylı (*.xlsx)|*.xlsx", "xlsx")
        If String.IsNullOrWhiteSpace(path) Then Exit Sub
        Try
            ResultView.OptionsPrint.AutoWidth = False
            ' Exports from the view, so only the columns made visible by the Show*Column methods
            ' reach the sheet, under their captions.
            ResultView.ExportToXlsx(path)
            ShowExportInfo("Excel hazırlandı:" & Environment.NewLine & path)
        Catch ex As Exception
            ShowExportInfo("Excel hazırlanmadı:" & Environment.NewLine & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Suggests a file in the Desktop folder named from the sanitized title, a yyyyMMdd_HHmm
    ''' timestamp and the extension; "Stock report" gives Stock_report_, then the timestamp, then
    ''' ".pdf". Returns an empty string when the user cancels.
    ''' </summary>
    Private Function AskExportPath(filter As String, extension As String) As String
        Using dialog As New SaveFileDialog() With {
            .Filter = filter,
            .Title = reportTitle & " — saxla",
            .FileName = SanitizeFileName(reportTitle) & "_" & Date.Now.ToString("yyyyMMdd_HHmm") & "." & extension,
            .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        }
            If dialog.ShowDialog(Me) = DialogResult.OK Then Return dialog.FileName
        End Using
        Return String.Empty
    End Function

    ''' <summary>
    ''' Replaces spaces, then every character the OS forbids in file names, with underscores;
    ''' "In/Out report" becomes "In_Out_report".
    ''' </summary>
    Private Shared Function SanitizeFileName(value As String) As String
        Dim result As String = value.Replace(" ", "_")
        For Each item As Char In Path.GetInvalidFileNameChars()
            result = result.Replace(item, "_"c)
        Next
        Return result
    End Function

    Private Sub ShowExportInfo(message As String)
        XtraMessageBox.Show(Me,
                            message,
                            reportTitle,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Read-only, multi-select grid without a group panel. The footer is on so ShowNumberColumn
    ''' sums can appear, column auto-width is off so columns keep their widths and scroll sideways,
    ''' and the find panel stays open, filtering 400 ms after typing stops.
    ''' </summary>
    Private Sub ConfigureBaseGrid()
        ResultView.OptionsBehavior.Editable = False
        ResultView.OptionsBehavior.ReadOnly = True
        ResultView.OptionsSelection.EnableAppearanceFocusedCell = False
        ResultView.OptionsSelection.MultiSelect = True
        ResultView.OptionsView.ShowGroupPanel = False
        ResultView.OptionsView.ShowFooter = True
        ResultView.OptionsView.ColumnAutoWidth = False
        ResultView.OptionsView.RowAutoHeight = True
        ResultView.OptionsFind.AlwaysVisible = True
        ResultView.OptionsFind.FindDelay = 400
        ResultView.OptionsFind.FindNullPrompt = "Siyahıda axtar..."
        ResultView.Appearance.HeaderPanel.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        ResultView.Appearance.HeaderPanel.ForeColor = Color.FromArgb(30, 41, 59)
        ResultView.Appearance.HeaderPanel.Options.UseFont = True
        ResultView.Appearance.HeaderPanel.Options.UseForeColor = True
        ResultView.Appearance.Row.Font = New Font("Segoe UI", 10.5F, FontStyle.Regular)
        ResultView.Appearance.Row.ForeColor = Color.FromArgb(30, 41, 59)
        ResultView.Appearance.Row.Options.UseFont = True
        ResultView.Appearance.Row.Options.UseForeColor = True
        ResultView.RowHeight = 34
    End Sub

    ''' <summary>
    ''' Wizard, page and title fonts and colours; each Use option lets its value override the skin.
    ''' </summary>
    Private Sub ConfigureWizardAppearance()
        ReportWizard.Font = New Font("Segoe UI", 11.0F, FontStyle.Regular)
        ReportWizard.Appearance.Page.Font = New Font("Segoe UI", 11.0F, FontStyle.Regular)
        ReportWizard.Appearance.Page.ForeColor = Color.FromArgb(30, 41, 59)
        ReportWizard.Appearance.Page.Options.UseFont = True
        ReportWizard.Appearance.Page.Options.UseForeColor = True
        ReportWizard.Appearance.PageTitle.Font = New Font("Segoe UI", 13.0F, FontStyle.Bold)
        ReportWizard.Appearance.PageTitle.ForeColor = Color.FromArgb(15, 56, 99)
        ReportWizard.Appearance.PageTitle.Options.UseFont = True
        ReportWizard.Appearance.PageTitle.Options.UseForeColor = True
        ReportWizard.Appearance.ExteriorPageTitle.Font = New Font("Segoe UI", 13.0F, FontStyle.Bold)
        ReportWizard.Appearance.ExteriorPageTitle.ForeColor = Color.FromArgb(15, 56, 99)
        ReportWizard.Appearance.ExteriorPageTitle.Options.UseFont = True
        ReportWizard.Appearance.ExteriorPageTitle.Options.UseForeColor = True
        ReportWizard.Appearance.AeroWizardTitle.Font = New Font("Segoe UI", 11.0F, FontStyle.Bold)
        ReportWizard.Appearance.AeroWizardTitle.ForeColor = Color.FromArgb(30, 41, 59)
        ReportWizard.Appearance.AeroWizardTitle.Options.UseFont = True
        ReportWizard.Appearance.AeroWizardTitle.Options.UseForeColor = True
    End Sub

    ''' <summary>
    ''' Runs when the wizard lays out its command buttons and applies the same style to all four.
    ''' </summary>
    Private Sub CustomizeCommandButtons(sender As Object, e As CustomizeCommandButtonsEventArgs)
        StyleWizardButton(e.PrevButton)
        StyleWizardButton(e.NextButton)
        StyleWizardButton(e.FinishButton)
        StyleWizardButton(e.CancelButton)
    End Sub

    ''' <summary>
    ''' Skips buttons the wizard did not supply. It grows a button to at least 100x36 but never
    ''' shrinks it, so 88x30 becomes 100x36 while 120x40 stays as it is.
    ''' </summary>
    Private Shared Sub StyleWizardButton(info As ButtonInfo)
        If info Is Nothing OrElse info.Button Is Nothing Then Exit Sub
        info.Button.Font = New Font("Segoe UI", 10.5F, FontStyle.Bold)
        info.Button.MinimumSize = New Size(100, 36)
        info.Button.Size = New Size(Math.Max(info.Button.Width, 100), Math.Max(info.Button.Height, 36))
    End Sub
End Class
