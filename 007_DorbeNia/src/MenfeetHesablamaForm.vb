Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DorbeNia.datamagazaDataSetTableAdapters

''' <summary>
''' Profit dashboard form built from a gradient header (date range, optional customer lookup,
''' buttons), a six-tile totals strip, a collapsible warning row and a read-only grid. Every
''' calculation goes through LoadProfit: it asks the service for a result, binds the result's Rows
''' table, adds an explanation column, fills the tiles and rebuilds the warning row. Filters,
''' exports and detail dialogs then read currentResult and the grid view.
''' </summary>
Public Class MenfeetHesablamaForm
    Inherits XtraForm

    ''' <summary>
    ''' The one service instance behind every load and behind the purchase-price update, so both
    ''' calls go through the same object.
    ''' </summary>
    Private ReadOnly service As New MenfeetHesablamaService
    Private ReadOnly dateFromEdit As New DateEdit
    Private ReadOnly dateToEdit As New DateEdit
    Private ReadOnly customerEdit As New LookUpEdit
    Private ReadOnly calculateButton As New SimpleButton
    Private ReadOnly todayButton As New SimpleButton
    Private ReadOnly monthButton As New SimpleButton
    Private ReadOnly exportButton As New SimpleButton
    Private ReadOnly summaryDetailButton As New SimpleButton
    Private ReadOnly detailButton As New SimpleButton
    Private ReadOnly exportMenu As New ContextMenuStrip
    Private ReadOnly gridControl As New GridControl
    Private ReadOnly gridView As New GridView
    Private ReadOnly statusLabel As New Label
    Private ReadOnly warningLabel As New Label
    Private ReadOnly viewWarningsLink As New LinkLabel
    Private ReadOnly fixWarningsLink As New LinkLabel
    Private ReadOnly topProfitLink As New LinkLabel
    Private ReadOnly weakProfitLink As New LinkLabel
    Private ReadOnly returnsLink As New LinkLabel
    Private ReadOnly clearFilterLink As New LinkLabel
    ''' <summary>
    ''' Tiles in creation order; LoadProfit writes them by index 0 to 5, so that index must keep
    ''' matching the AddMetric order in CreateMetricStrip.
    ''' </summary>
    Private ReadOnly metrics As New List(Of MetricStripItem)
    ''' <summary>
    ''' Row 2 of this layout is the warning row; its absolute height is switched between 0 and 70 to
    ''' hide or show it.
    ''' </summary>
    Private rootLayout As TableLayoutPanel
    Private warningPanel As Panel
    ''' <summary>
    ''' Last loaded result, Nothing before the first load and after a load with no customer
    ''' selected; every link handler and the summary dialog test it before use.
    ''' </summary>
    Private currentResult As MenfeetHesablamaResult
    ''' <summary>
    ''' Fixed at construction. It switches the window title, the header height, whether the customer
    ''' block exists, which service method loads data, and the export file prefix.
    ''' </summary>
    Private ReadOnly showCustomerFilter As Boolean

    ''' <summary>
    ''' The public constructor always builds the plain variant without a customer filter.
    ''' </summary>
    Public Sub New()
        Me.New(False)
    End Sub

    ''' <summary>
    ''' Protected, so only a derived form can turn on the customer-filtered variant.
    ''' </summary>
    Protected Sub New(ByVal showCustomerFilter As Boolean)
        Me.showCustomerFilter = showCustomerFilter
        ' The same title pair is reused as the heading of both detail dialogs.
        Text = If(showCustomerFilter, "Cari Mənfəət Paneli", "Mənfəət Paneli")
        StartPosition = FormStartPosition.CenterScreen
        MinimumSize = New Size(1024, 720)
        WindowState = FormWindowState.Maximized
        ShowInTaskbar = False
        MinimizeBox = False
        BackColor = Color.FromArgb(244, 247, 251)
        Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        LookAndFeel.SkinName = "WXI"
        LookAndFeel.UseDefaultLookAndFeel = False

        ' The layout is built before any handler is attached, so the controls the handlers touch
        ' already sit in the form.
        BuildLayout()
        ConfigureGrid()
        BuildExportMenu()

        AddHandler calculateButton.Click, AddressOf LoadProfit
        ' The context menu opens directly under the export button: x offset 0, y offset equal to
        ' the button height.
        AddHandler exportButton.Click, Sub() exportMenu.Show(exportButton, 0, exportButton.Height)
        AddHandler summaryDetailButton.Click, AddressOf ShowProfitSummaryDetail
        AddHandler detailButton.Click, AddressOf ShowFocusedProfitRowDetail
        ' Sets both ends of the range to today and recalculates at once, with no need to press the
        ' calculate button.
        AddHandler todayButton.Click, Sub()
                                          dateFromEdit.EditValue = Date.Today
                                          dateToEdit.EditValue = Date.Today
                                          LoadProfit()
                                      End Sub
        ' Range runs from the first day of the current month to today. For example, a day in the
        ' middle of a month gives that month's 1st through that day.
        AddHandler monthButton.Click, Sub()
                                          Dim today = Date.Today
                                          dateFromEdit.EditValue = New Date(today.Year, today.Month, 1)
                                          dateToEdit.EditValue = today
                                          LoadProfit()
                                      End Sub
        AddHandler viewWarningsLink.LinkClicked, AddressOf ViewWarningsLink_LinkClicked
        AddHandler fixWarningsLink.LinkClicked, AddressOf FixWarningsLink_LinkClicked
        AddHandler topProfitLink.LinkClicked, AddressOf TopProfitLink_LinkClicked
        AddHandler weakProfitLink.LinkClicked, AddressOf WeakProfitLink_LinkClicked
        AddHandler returnsLink.LinkClicked, AddressOf ReturnsLink_LinkClicked
        AddHandler clearFilterLink.LinkClicked, AddressOf ClearFilterLink_LinkClicked
        AddHandler gridView.RowClick, AddressOf GridView_RowClick
        AddHandler gridControl.KeyDown, AddressOf GridControl_KeyDown
        ' Reloads only in customer mode, once the form is showing and both dates hold values.
        ' Before Shown assigns the dates, a customer change does not start a load.
        AddHandler customerEdit.EditValueChanged, Sub()
                                                      If Me.showCustomerFilter AndAlso Visible AndAlso
                                                         dateFromEdit.EditValue IsNot Nothing AndAlso
                                                         dateToEdit.EditValue IsNot Nothing Then
                                                          LoadProfit()
                                                      End If
                                                  End Sub
        ' Runs once on first display. The dates are assigned before the customers are loaded, so
        ' the customer-change handler always finds both dates set.
        AddHandler Shown, Sub()
                              dateFromEdit.EditValue = Date.Today
                              dateToEdit.EditValue = Date.Today
                              If Me.showCustomerFilter Then
                                  LoadCustomers()
                              End If

                              ' The plain variant loads at once; the customer variant waits for a
                              ' selection and shows a prompt in the status line instead.
                              If Not Me.showCustomerFilter OrElse HasSelectedCustomer() Then
                                  LoadProfit()
                              Else
                                  statusLabel.Text = "Cari hesab seçin"
                              End If
                          End Sub
    End Sub

    ''' <summary>
    ''' Four stacked rows: header, metric strip, warning row and grid. Only the grid row takes the
    ''' remaining height.
    ''' </summary>
    Private Sub BuildLayout()
        rootLayout = New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(244, 247, 251),
            .ColumnCount = 1,
            .RowCount = 4,
            .Padding = New Padding(22, 16, 22, 16)
        }
        ' The customer variant gets a taller header, which leaves room for the extra lookup block
        ' when the filter flow panel wraps its buttons onto a second line.
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, If(showCustomerFilter, 170.0F, 118.0F)))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 78.0F))
        ' The warning row starts at zero height. Hiding the panel alone would still leave an empty
        ' absolute-height row, so UpdateActionPanel and LoadProfit also reset this height.
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Absolute, 0.0F))
        rootLayout.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        Controls.Add(rootLayout)

        rootLayout.Controls.Add(CreateHeader(), 0, 0)
        rootLayout.Controls.Add(CreateMetricStrip(), 0, 1)
        rootLayout.Controls.Add(CreateWarningPanel(), 0, 2)
        rootLayout.Controls.Add(CreateGridPanel(), 0, 3)
    End Sub

    ''' <summary>
    ''' Builds the gradient card that holds the title, the status line and the wrapping filter bar,
    ''' and gives the shared date, customer and button controls their look.
    ''' </summary>
    Private Function CreateHeader() As Control
        Dim card As New GradientPanel With {
            .Dock = DockStyle.Fill,
            .StartColor = Color.FromArgb(20, 103, 210),
            .EndColor = Color.FromArgb(0, 178, 169),
            .Padding = New Padding(20, 8, 20, 8),
            .Margin = New Padding(0, 0, 0, 8)
        }

        Dim headerTable As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2,
            .BackColor = Color.Transparent
        }
        headerTable.RowStyles.Add(New RowStyle(SizeType.Absolute, 42.0F))
        headerTable.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F))
        card.Controls.Add(headerTable)

        Dim titlePanel As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.Transparent
        }

        Dim title As New Label With {
            .Dock = DockStyle.Top,
            .Height = 32,
            .Text = "Mənfəət paneli",
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 18.0F, FontStyle.Bold),
            .TextAlign = ContentAlignment.MiddleLeft
        }

        statusLabel.Dock = DockStyle.Top
        statusLabel.Height = 22
        statusLabel.ForeColor = Color.FromArgb(224, 247, 250)
        statusLabel.Font = New Font("Segoe UI", 9.5F, FontStyle.Regular)

        ' With Dock Top, the control added last is laid out first. Adding the status label before
        ' the title therefore places the title above it.
        titlePanel.Controls.Add(statusLabel)
        titlePanel.Controls.Add(title)
        headerTable.Controls.Add(titlePanel, 0, 0)

        Dim filterPanel As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = True,
            .BackColor = Color.Transparent,
            .Padding = New Padding(0, 0, 0, 0)
        }

        ConfigureDateEdit(dateFromEdit)
        ConfigureDateEdit(dateToEdit)
        ConfigureButton(todayButton, "Bu gün", Color.White, Color.FromArgb(21, 101, 192))
        ConfigureButton(monthButton, "Bu ay", Color.White, Color.FromArgb(0, 121, 107))
        ConfigureButton(calculateButton, "Hesabla", Color.FromArgb(255, 193, 7), Color.FromArgb(40, 40, 40))
        ConfigureButton(exportButton, "Çıxarış ▼", Color.White, Color.FromArgb(21, 101, 192))
        ' These widths are set after ConfigureButton, which gives every button 80 pixels, so the
        ' longer captions fit.
        exportButton.Width = 96
        ConfigureButton(summaryDetailButton, "Ümumi detal", Color.FromArgb(255, 193, 7), Color.FromArgb(40, 40, 40))
        summaryDetailButton.Width = 112
        summaryDetailButton.ToolTip = "Bu hesabatın ümumi nəticəsini sadə dildə göstərir."
        ConfigureButton(detailButton, "Detal", Color.FromArgb(255, 193, 7), Color.FromArgb(40, 40, 40))
        detailButton.ToolTip = "Seçili sətrin sadə izahını açır. Sətirə iki dəfə klikləməklə də açmaq olar."

        ' The customer block goes first in the flow, left of the dates, and exists only in the
        ' customer variant.
        If showCustomerFilter Then
            ConfigureCustomerEdit(customerEdit)
            filterPanel.Controls.Add(CreateCustomerBlock(customerEdit))
        End If

        filterPanel.Controls.Add(CreateDateBlock("Başlanğıc", dateFromEdit))
        filterPanel.Controls.Add(CreateDateBlock("Son", dateToEdit))
        filterPanel.Controls.Add(todayButton)
        filterPanel.Controls.Add(monthButton)
        filterPanel.Controls.Add(calculateButton)
        filterPanel.Controls.Add(exportButton)
        filterPanel.Controls.Add(summaryDetailButton)
        filterPanel.Controls.Add(detailButton)

        headerTable.Controls.Add(filterPanel, 0, 1)

        Return card
    End Function

    ''' <summary>
    ''' Six equal percentage columns hold one tile each.
    ''' </summary>
    Private Function CreateMetricStrip() As Control
        Dim strip As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(4, 0, 4, 0),
            .Margin = New Padding(0, 0, 0, 8)
        }

        Dim table As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 6,
            .RowCount = 1,
            .BackColor = Color.White
        }
        ' 16.66 percent six times is just under 100; the table layout spreads the remainder.
        For index = 0 To 5
            table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 16.66F))
        Next

        AddMetric(table, "Satış toplamı", Color.FromArgb(0, 150, 136))
        AddMetric(table, "Maya toplamı", Color.FromArgb(63, 81, 181))
        AddMetric(table, "Mənfəət", Color.FromArgb(30, 136, 229))
        AddMetric(table, "Mənfəət faizi", Color.FromArgb(142, 68, 173))
        AddMetric(table, "Satılan miqdar", Color.FromArgb(245, 124, 0))
        AddMetric(table, "Sətir sayı", Color.FromArgb(69, 90, 100))

        strip.Controls.Add(table)
        Return strip
    End Function

    ''' <summary>
    ''' The tile is placed in column metrics.Count - 1 right after it is added to the list, so the
    ''' Nth call lands in column N-1 and at list index N-1.
    ''' </summary>
    Private Sub AddMetric(ByVal strip As TableLayoutPanel,
                          ByVal title As String,
                          ByVal accentColor As Color)
        Dim item As New MetricStripItem(title, accentColor)
        metrics.Add(item)
        strip.Controls.Add(item, metrics.Count - 1, 0)
    End Sub

    ''' <summary>
    ''' Yellow strip for the price-warning summary and the insight links. The panel starts hidden,
    ''' and UpdateActionPanel fills the label and decides which links are visible.
    ''' </summary>
    Private Function CreateWarningPanel() As Control
        warningPanel = New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.FromArgb(255, 248, 225),
            .Padding = New Padding(14, 6, 14, 4),
            .Margin = New Padding(0, 0, 0, 6),
            .Visible = False
        }

        Dim warningTable As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 1,
            .RowCount = 2,
            .BackColor = Color.Transparent
        }
        warningTable.RowStyles.Add(New RowStyle(SizeType.Absolute, 30.0F))
        warningTable.RowStyles.Add(New RowStyle(SizeType.Absolute, 24.0F))

        warningLabel.Dock = DockStyle.Fill
        warningLabel.Font = New Font("Segoe UI", 9.25F, FontStyle.Bold)
        warningLabel.ForeColor = Color.FromArgb(97, 62, 0)
        warningLabel.TextAlign = ContentAlignment.MiddleLeft
        warningLabel.AutoEllipsis = True

        Dim actionPanel As New FlowLayoutPanel With {
            .Dock = DockStyle.Fill,
            .FlowDirection = FlowDirection.LeftToRight,
            .WrapContents = False,
            .BackColor = Color.Transparent,
            .Padding = New Padding(0)
        }

        ConfigureActionLink(clearFilterLink, "Hamısı")
        ConfigureActionLink(returnsLink, "Qaytarma")
        ConfigureActionLink(weakProfitLink, "Zəif")
        ConfigureActionLink(topProfitLink, "Ən gəlirli")
        ConfigureActionLink(fixWarningsLink, "Qiyməti düzəlt")
        ConfigureActionLink(viewWarningsLink, "Problemli satışlar")
        ' "Hamısı" (show all) appears only after ApplyGridFilter has set a filter, and
        ' ClearGridFilter hides it again.
        clearFilterLink.Visible = False

        actionPanel.Controls.Add(viewWarningsLink)
        actionPanel.Controls.Add(fixWarningsLink)
        actionPanel.Controls.Add(topProfitLink)
        actionPanel.Controls.Add(weakProfitLink)
        actionPanel.Controls.Add(returnsLink)
        actionPanel.Controls.Add(clearFilterLink)

        warningTable.Controls.Add(warningLabel, 0, 0)
        warningTable.Controls.Add(actionPanel, 0, 1)
        warningPanel.Controls.Add(warningTable)
        Return warningPanel
    End Function

    ''' <summary>
    ''' Shared styling for the warning-row links. The visited colour equals the normal colour, so a
    ''' clicked link looks the same as before.
    ''' </summary>
    Private Sub ConfigureActionLink(ByVal link As LinkLabel,
                                    ByVal linkText As String)
        link.AutoSize = True
        link.Text = linkText
        link.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        link.LinkColor = Color.FromArgb(21, 101, 192)
        link.ActiveLinkColor = Color.FromArgb(13, 71, 161)
        link.VisitedLinkColor = Color.FromArgb(21, 101, 192)
        link.Height = 22
        link.TextAlign = ContentAlignment.MiddleCenter
        link.Margin = New Padding(0, 1, 16, 0)
    End Sub

    ''' <summary>
    ''' The grid card pads the grid. The single GridView is both the main view and the only
    ''' registered view.
    ''' </summary>
    Private Function CreateGridPanel() As Control
        Dim gridCard As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(14),
            .Margin = New Padding(0)
        }

        gridCard.Controls.Add(gridControl)
        gridControl.Dock = DockStyle.Fill
        gridControl.MainView = gridView
        gridControl.ViewCollection.AddRange(New BaseView() {gridView})
        Return gridCard
    End Function

    ''' <summary>
    ''' Caption docked at the top and editor docked at the bottom inside a fixed 168 x 44 block, so
    ''' every date block lines up in the flow panel.
    ''' </summary>
    Private Function CreateDateBlock(ByVal caption As String,
                                     ByVal editor As DateEdit) As Control
        Dim blockPanel As New Panel With {
            .Width = 168,
            .Height = 44,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0, 0, 10, 0)
        }

        Dim captionLabel As New Label With {
            .Dock = DockStyle.Top,
            .Height = 17,
            .Text = caption,
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 8.75F, FontStyle.Bold)
        }

        editor.Dock = DockStyle.Bottom
        blockPanel.Controls.Add(editor)
        blockPanel.Controls.Add(captionLabel)
        Return blockPanel
    End Function

    ''' <summary>
    ''' Same block shape as the date blocks, widened to 230 for customer names.
    ''' </summary>
    Private Function CreateCustomerBlock(ByVal editor As LookUpEdit) As Control
        Dim blockPanel As New Panel With {
            .Width = 230,
            .Height = 44,
            .BackColor = Color.Transparent,
            .Margin = New Padding(0, 0, 10, 0)
        }

        Dim captionLabel As New Label With {
            .Dock = DockStyle.Top,
            .Height = 17,
            .Text = "Cari hesab",
            .ForeColor = Color.White,
            .Font = New Font("Segoe UI", 8.75F, FontStyle.Bold)
        }

        editor.Dock = DockStyle.Bottom
        blockPanel.Controls.Add(editor)
        blockPanel.Controls.Add(captionLabel)
        Return blockPanel
    End Function

    ''' <summary>
    ''' Display, edit and mask all use dd.MM.yyyy, so typed and shown dates share one day-month-year
    ''' order whatever the culture.
    ''' </summary>
    Private Sub ConfigureDateEdit(ByVal editor As DateEdit)
        editor.Width = 168
        editor.Height = 28
        editor.Properties.Buttons.AddRange(
            New DevExpress.XtraEditors.Controls.EditorButton() {
                New DevExpress.XtraEditors.Controls.EditorButton(
                    DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)
            })
        editor.Properties.CalendarTimeProperties.Buttons.AddRange(
            New DevExpress.XtraEditors.Controls.EditorButton() {
                New DevExpress.XtraEditors.Controls.EditorButton(
                    DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)
            })
        editor.Properties.DisplayFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.DisplayFormat.FormatType = FormatType.DateTime
        editor.Properties.EditFormat.FormatString = "dd.MM.yyyy"
        editor.Properties.EditFormat.FormatType = FormatType.DateTime
        editor.Properties.Mask.EditMask = "dd.MM.yyyy"
        editor.Properties.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        editor.Properties.Appearance.Options.UseFont = True
    End Sub

    ''' <summary>
    ''' The lookup shows the cariad column and returns the id column as EditValue;
    ''' GetSelectedCustomerId later converts that value to an Integer. Both columns, plus tel1 for
    ''' the popup, must exist in the table LoadCustomers binds.
    ''' </summary>
    Private Sub ConfigureCustomerEdit(ByVal editor As LookUpEdit)
        editor.Width = 230
        editor.Height = 28
        editor.Properties.Buttons.AddRange(
            New DevExpress.XtraEditors.Controls.EditorButton() {
                New DevExpress.XtraEditors.Controls.EditorButton(
                    DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)
            })
        editor.Properties.DisplayMember = "cariad"
        editor.Properties.ValueMember = "id"
        editor.Properties.NullText = "Cari seçin"
        editor.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.AutoComplete
        ' Typed text auto-completes against the first lookup column, the customer name.
        editor.Properties.AutoSearchColumnIndex = 0
        editor.Properties.PopupWidth = 360
        editor.Properties.Columns.Clear()
        editor.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("cariad",
                                                                                             "Cari",
                                                                                             230))
        editor.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("tel1",
                                                                                             "Telefon",
                                                                                             120))
        editor.Properties.Appearance.Font = New Font("Segoe UI", 10.0F, FontStyle.Bold)
        editor.Properties.Appearance.Options.UseFont = True
    End Sub

    Private Sub ConfigureButton(ByVal button As SimpleButton,
                                ByVal buttonText As String,
                                ByVal buttonBackColor As Color,
                                ByVal buttonForeColor As Color)
        button.Text = buttonText
        button.Width = 80
        button.Height = 32
        button.Margin = New Padding(0, 8, 8, 0)
        button.Appearance.BackColor = buttonBackColor
        button.Appearance.ForeColor = buttonForeColor
        button.Appearance.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        button.Appearance.Options.UseBackColor = True
        button.Appearance.Options.UseForeColor = True
        button.Appearance.Options.UseFont = True
        button.LookAndFeel.SkinName = "WXI"
        button.LookAndFeel.UseDefaultLookAndFeel = False
    End Sub

    ''' <summary>
    ''' Two menu entries, each wired to an export method that checks for rows, asks for a path and
    ''' writes the grid view.
    ''' </summary>
    Private Sub BuildExportMenu()
        exportMenu.ShowImageMargin = False
        exportMenu.Font = New Font("Segoe UI", 10.0F, FontStyle.Regular)
        exportMenu.Items.Clear()

        Dim pdfItem As New ToolStripMenuItem("PDF çıxar")
        pdfItem.Padding = New Padding(14, 6, 14, 6)
        AddHandler pdfItem.Click, AddressOf ExportProfitToPdf

        Dim excelItem As New ToolStripMenuItem("Excel çıxar")
        excelItem.Padding = New Padding(14, 6, 14, 6)
        AddHandler excelItem.Click, AddressOf ExportProfitToExcel

        exportMenu.Items.Add(pdfItem)
        exportMenu.Items.Add(excelItem)
    End Sub

    ''' <summary>
    ''' Stops with a hint when the view has no rows, returns quietly when the save dialog is
    ''' cancelled (empty path), and reports any export exception in a message box instead of letting
    ''' it escape.
    ''' </summary>
    Private Sub ExportProfitToPdf()
        If Not HasExportableRows() Then
            ModernMenfeetMessageBox.ShowInfo(Me, "Çıxarış", "PDF çıxarmaq üçün əvvəlcə hesabatı hesablayın.")
            Return
        End If

        Dim filePath = AskExportFilePath("PDF faylı (*.pdf)|*.pdf",
                                         "Mənfəət panelini PDF kimi saxla",
                                         "pdf")
        If String.IsNullOrWhiteSpace(filePath) Then Return

        Try
            ' With AutoWidth off, the exported columns keep the widths set in ConfigureGrid
            ' instead of being squeezed to the page width.
            gridView.OptionsPrint.AutoWidth = False
            gridView.ExportToPdf(filePath)
            ModernMenfeetMessageBox.ShowInfo(Me, "Çıxarış", "PDF hazırlandı: " & filePath)
        Catch ex As Exception
            ModernMenfeetMessageBox.ShowError(Me, "Çıxarış", "PDF hazırlanmadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the PDF export, but writes .xlsx from the same grid view.
    ''' </summary>
    Private Sub ExportProfitToExcel()
        If Not HasExportableRows() Then
            ModernMenfeetMessageBox.ShowInfo(Me, "Çıxarış", "Excel çıxarmaq üçün əvvəlcə hesabatı hesablayın.")
            Return
        End If

        Dim filePath = AskExportFilePath("Excel faylı (*.xlsx)|*.xlsx",
                                         "Mənfəət panelini Excel kimi saxla",
                                         "xlsx")
        If String.IsNullOrWhiteSpace(filePath) Then Return

        Try
            gridView.OptionsPrint.AutoWidth = False
            gridView.ExportToXlsx(filePath)
            ModernMenfeetMessageBox.ShowInfo(Me, "Çıxarış", "Excel hazırlandı: " & filePath)
        Catch ex As Exception
            ModernMenfeetMessageBox.ShowError(Me, "Çıxarış", "Excel hazırlanmadı: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' True only when a table is bound and the view currently shows at least one row. When an
    ''' active filter shows nothing, the export is refused as well.
    ''' </summary>
    Private Function HasExportableRows() As Boolean
        Return gridControl.DataSource IsNot Nothing AndAlso gridView.RowCount > 0
    End Function

    ''' <summary>
    ''' Returns the chosen path, or an empty string on cancel; both export methods treat a blank
    ''' path as a cancel.
    ''' </summary>
    Private Function AskExportFilePath(ByVal filter As String,
                                       ByVal title As String,
                                       ByVal extension As String) As String
        Using dialog As New SaveFileDialog()
            dialog.Filter = filter
            dialog.Title = title
            dialog.FileName = BuildExportFileName(extension)
            dialog.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Desktop)
            dialog.RestoreDirectory = True

            If dialog.ShowDialog(Me) = DialogResult.OK Then
                Return dialog.FileName
            End If
        End Using

        Return String.Empty
    End Function

    ''' <summary>
    ''' Produces prefix_yyyyMMdd_yyyyMMdd.extension from the two date editors, with today standing
    ''' in for an empty editor. The invariant culture keeps the digits in file names the same on any
    ''' system culture.
    ''' </summary>
    Private Function BuildExportFileName(ByVal extension As String) As String
        Dim prefix = If(showCustomerFilter, "Cari_Menfeet_Paneli", "Menfeet_Paneli")
        Dim firstDate = If(dateFromEdit.EditValue Is Nothing,
                           Date.Today.ToString("yyyyMMdd", CultureInfo.InvariantCulture),
                           Convert.ToDateTime(dateFromEdit.EditValue, CultureInfo.CurrentCulture).ToString("yyyyMMdd", CultureInfo.InvariantCulture))
        Dim lastDate = If(dateToEdit.EditValue Is Nothing,
                          Date.Today.ToString("yyyyMMdd", CultureInfo.InvariantCulture),
                          Convert.ToDateTime(dateToEdit.EditValue, CultureInfo.CurrentCulture).ToString("yyyyMMdd", CultureInfo.InvariantCulture))

        Return $"{prefix}_{firstDate}_{lastDate}.{extension}"
    End Function

    ''' <summary>
    ''' Read-only grid with a footer. Only the money totals (sales, cost, profit) get a footer sum;
    ''' prices, quantity and percent have none, since adding those up across rows gives no total.
    ''' Field names must match the columns of the service's table exactly, spaces and hyphens
    ''' included.
    ''' </summary>
    Private Sub ConfigureGrid()
        gridView.OptionsBehavior.Editable = False
        gridView.OptionsView.ShowGroupPanel = False
        gridView.OptionsView.ShowFooter = True
        gridView.OptionsView.ShowFilterPanelMode = ShowFilterPanelMode.Never
        gridView.OptionsView.ColumnAutoWidth = False
        gridView.Appearance.HeaderPanel.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        gridView.Appearance.Row.Font = New Font("Segoe UI", 9.5F, FontStyle.Regular)
        gridView.Appearance.FocusedRow.BackColor = Color.FromArgb(227, 242, 253)
        gridView.Appearance.FocusedRow.Options.UseBackColor = True

        AddHandler gridView.RowStyle, AddressOf GridView_RowStyle

        AddColumn("tarix1",
                  "Tarix",
                  110,
                  "{0:dd.MM.yyyy}",
                  FormatType.DateTime,
                  SummaryItemType.None)
        AddColumn("mehsul", "Məhsul", 260, summaryType:=SummaryItemType.None)
        AddColumn("barkod", "Barkod", 130, summaryType:=SummaryItemType.None)
        AddColumn("Giren-Cixan", "Miqdar", 90, "n2", FormatType.Numeric, SummaryItemType.None)
        AddColumn("Net Qiymet", "Satış qiyməti", 115, "n2", FormatType.Numeric, SummaryItemType.None)
        AddColumn("Satis Oncesi Alis Qiymet", "Alış qiyməti", 115, "n2", FormatType.Numeric, SummaryItemType.None)
        AddColumn("SatisToplam", "Satış toplamı", 125, "n2", FormatType.Numeric, SummaryItemType.Sum)
        AddColumn("Satis Oncesi Alis Tutar", "Maya toplamı", 125, "n2", FormatType.Numeric, SummaryItemType.Sum)
        AddColumn("Kar-Zarar", "Mənfəət", 115, "n2", FormatType.Numeric, SummaryItemType.Sum)
        AddColumn("Kar Zarar Yuzde", "Faiz", 80, "n2", FormatType.Numeric, SummaryItemType.None)
        ' Hidden columns for the explanation and the three insight flags. They stay off screen,
        ' while the detail dialog and the filter strings refer to these field names.
        AddHiddenColumn("HesabIzah")
        AddHiddenColumn("InsightTopProfit")
        AddHiddenColumn("InsightWeakProfit")
        AddHiddenColumn("InsightReturn")
    End Sub

    ''' <summary>
    ''' A column gets a display format only when a format string is given, and a footer item
    ''' formatted n2 only when a summary type other than None is given.
    ''' </summary>
    Private Sub AddColumn(ByVal fieldName As String,
                          ByVal caption As String,
                          ByVal width As Integer,
                          Optional ByVal formatString As String = Nothing,
                          Optional ByVal formatType As FormatType = FormatType.None,
                          Optional ByVal summaryType As SummaryItemType = SummaryItemType.None)
        Dim column As New GridColumn With {
            .FieldName = fieldName,
            .Caption = caption,
            .Visible = True,
            .Width = width
        }

        If Not String.IsNullOrEmpty(formatString) Then
            column.DisplayFormat.FormatString = formatString
            column.DisplayFormat.FormatType = formatType
        End If

        If summaryType <> SummaryItemType.None Then
            column.Summary.Add(New GridColumnSummaryItem(summaryType, fieldName, "{0:n2}"))
        End If

        gridView.Columns.Add(column)
    End Sub

    Private Sub AddHiddenColumn(ByVal fieldName As String)
        gridView.Columns.Add(New GridColumn With {
            .FieldName = fieldName,
            .Visible = False
        })
    End Sub

    ''' <summary>
    ''' Fills a new dataset's cariler table on each call and binds it as the lookup source; it is
    ''' called once, from the Shown handler.
    ''' </summary>
    Private Sub LoadCustomers()
        Dim ds As New datamagazaDataSet()
        Dim adapter As New carilerTableAdapter()

        adapter.Fill(ds.cariler)
        customerEdit.Properties.DataSource = ds.cariler
    End Sub

    ''' <summary>
    ''' Both Nothing and DBNull count as no selection; the lookup can hold either when it is empty.
    ''' </summary>
    Private Function HasSelectedCustomer() As Boolean
        Return customerEdit.EditValue IsNot Nothing AndAlso
               customerEdit.EditValue IsNot DBNull.Value
    End Function

    ''' <summary>
    ''' Returns 0 when nothing is selected. LoadProfit checks HasSelectedCustomer first, so 0 is
    ''' never sent to the service from there.
    ''' </summary>
    Private Function GetSelectedCustomerId() As Integer
        If Not HasSelectedCustomer() Then Return 0

        Return Convert.ToInt32(customerEdit.EditValue)
    End Function

    ''' <summary>
    ''' Central load: checks the range, then in customer mode checks the selection, calls the
    ''' service, binds and enriches the rows, clears any filter, fills the six tiles and the status
    ''' line, then rebuilds the warning row. Any exception becomes an error message, and Finally
    ''' always restores the button and cursor.
    ''' </summary>
    Private Sub LoadProfit()
        Try
            Dim firstDate As Date = CDate(dateFromEdit.EditValue)
            Dim lastDate As Date = CDate(dateToEdit.EditValue)

            ' A reversed range stops here with a notice. Exit Try skips the rest of the block, but
            ' the Finally block still runs.
            If firstDate > lastDate Then
                ModernMenfeetMessageBox.ShowInfo(Me,
                                                "Tarix",
                                                "Başlanğıc tarixi son tarixdən böyük ola bilməz.")
                Exit Try
            End If

            ' With no customer selected, every trace of the previous result is wiped: grid,
            ' filter, currentResult and the warning row with its height. Stale figures for another
            ' customer therefore never stay on screen.
            If showCustomerFilter AndAlso Not HasSelectedCustomer() Then
                ClearGridFilter(False)
                gridControl.DataSource = Nothing
                currentResult = Nothing
                warningPanel.Visible = False
                rootLayout.RowStyles(2).Height = 0
                statusLabel.Text = "Cari hesab seçin"
                Exit Try
            End If

            ' Disabled during the service call so the button cannot start a second load; Finally
            ' enables it again.
            calculateButton.Enabled = False
            Cursor = Cursors.WaitCursor

            If showCustomerFilter Then
                currentResult = service.LoadByCustomer(firstDate,
                                                       lastDate,
                                                       GetSelectedCustomerId())
            Else
                currentResult = service.Load(firstDate,
                                             lastDate)
            End If
            ' The table is bound first and then enriched. EnrichProfitRows adds the HesabIzah
            ' column to the bound table and fills it row by row.
            gridControl.DataSource = currentResult.Rows
            EnrichProfitRows(currentResult.Rows)
            ' Drops any filter left from the previous result; false keeps the status text, which
            ' is written a few lines below.
            ClearGridFilter(False)

            ' Index order matches CreateMetricStrip: sales, cost, profit, percent, quantity, row
            ' count.
            metrics(0).SetValue(FormatMoney(currentResult.SalesTotal))
            metrics(1).SetValue(FormatMoney(currentResult.PurchaseTotal))
            metrics(2).SetValue(FormatMoney(currentResult.ProfitTotal))
            metrics(3).SetValue(currentResult.ProfitPercent.ToString("n2",
                                                                    CultureInfo.CurrentCulture) & " %")
            metrics(4).SetValue(currentResult.SoldQuantity.ToString("n2",
                                                                    CultureInfo.CurrentCulture))
            metrics(5).SetValue(currentResult.RowCount.ToString("n0",
                                                                CultureInfo.CurrentCulture))
            If showCustomerFilter Then
                statusLabel.Text = $"{customerEdit.Text} üzrə {firstDate:dd.MM.yyyy} - {lastDate:dd.MM.yyyy} aralığı hesablandı"
            Else
                statusLabel.Text = $"{firstDate:dd.MM.yyyy} - {lastDate:dd.MM.yyyy} aralığı üzrə hesablandı"
            End If
            UpdateActionPanel()
        Catch ex As Exception
            ModernMenfeetMessageBox.ShowError(Me, "Mənfəət paneli", ex.Message)
        Finally
            calculateButton.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Adds the HesabIzah string column once, then writes a plain-language sentence into it for
    ''' every row. A Nothing table is skipped.
    ''' </summary>
    Private Sub EnrichProfitRows(ByVal table As DataTable)
        If table Is Nothing Then Exit Sub

        If Not table.Columns.Contains("HesabIzah") Then
            table.Columns.Add("HesabIzah", GetType(String))
        End If

        For Each row As DataRow In table.Rows
            row("HesabIzah") = BuildSimpleProfitExplanation(row)
        Next
    End Sub

    Private Function BuildProfitExplanation(ByVal row As DataRow) As String
        Dim product = ReadText(row, "mehsul", "Məhsul")
        Dim quantity = ReadDecimal(row, "Giren-Cixan")
        Dim salesTotal = ReadDecimal(row, "SatisToplam")
        Dim purchaseTotal = ReadDecimal(row, "Satis Oncesi Alis Tutar")
        Dim profit = ReadDecimal(row, "Kar-Zarar")
        Dim percent = ReadDecimal(row, "Kar Zarar Yuzde")

        Dim resultText As String
        If profit > 0 Then
            resultText = $"bu satışdan {profit:n2} mənfəət var"
        ElseIf profit < 0 Then
            resultText = $"bu satışda {Math.Abs(profit):n2} zərər var"
        Else
            resultText = "bu satışda mənfəət və ya zərər görünmür"
        End If

        Return $"{product}: miqdar {quantity:n2}, satış toplamı {salesTotal:n2}, maya toplamı {purchaseTotal:n2}. Hesab: satış toplamı - maya toplamı = {profit:n2}. Nəticə: {resultText}. Mənfəət faizi {percent:n2}%."
    End Function

    Private Function BuildPlainProfitExplanation(ByVal row As DataRow) As String
        Dim product = ReadText(row, "mehsul", "Məhsul")
        Dim dateText = ReadDateText(row, "tarix1")
        Dim quantity = ReadDecimal(row, "Giren-Cixan")
        Dim salesTotal = ReadDecimal(row, "SatisToplam")
        Dim purchaseTotal = ReadDecimal(row, "Satis Oncesi Alis Tutar")
        Dim profit = ReadDecimal(row, "Kar-Zarar")
        Dim percent = ReadDecimal(row, "Kar Zarar Yuzde")
        Dim resultText As String

        If profit > 0 Then
            resultText = $"bu satışdan {profit:n2} ₼ mənfəət qalıb"
        ElseIf profit < 0 Then
            resultText = $"bu satışda {Math.Abs(profit):n2} ₼ zərər yaranıb"
        Else
            resultText = "bu satışda mənfəət və ya zərər görünmür"
        End If

        Dim datePrefix = If(String.IsNullOrWhiteSpace(dateText), "Bu satışda", dateText & " tarixində")

        Return $"{datePrefix} {product} məhsulundan {quantity:n2} ədəd satılıb. Satışdan kassaya/müştəri hesabına {salesTotal:n2} ₼ düşüb, həmin malın bizə maya dəyəri isə {purchaseTotal:n2} ₼ olub. Sadə hesab belədir: satış məbləğindən maya dəyərini çıxanda {profit:n2} ₼ qalır. Nəticə olaraq {resultText}; mənfəət faizi {percent:n2}% kimi görünür."
    End Function

    ''' <summary>
    ''' Picks the return wording when quantity or sales total is negative, and the sale wording
    ''' otherwise. For example, quantity -2, sales -30, cost -20, profit -10 reads as 2 units
    ''' returned, 30 ₼ taken from sales, cost down 20 ₼ and profit affected by 10 ₼.
    ''' </summary>
    Private Function BuildSimpleProfitExplanation(ByVal row As DataRow) As String
        Dim product = ReadText(row, "mehsul", "Məhsul")
        Dim dateText = ReadDateText(row, "tarix1")
        Dim quantity = ReadDecimal(row, "Giren-Cixan")
        Dim salesTotal = ReadDecimal(row, "SatisToplam")
        Dim purchaseTotal = ReadDecimal(row, "Satis Oncesi Alis Tutar")
        Dim profit = ReadDecimal(row, "Kar-Zarar")

        If quantity < 0 OrElse salesTotal < 0 Then
            ' Absolute values make the return sentence show positive amounts; the surrounding
            ' words already say that they are deductions.
            Dim returnQty = Math.Abs(quantity)
            Dim returnSales = Math.Abs(salesTotal)
            Dim returnPurchase = Math.Abs(purchaseTotal)
            Dim returnProfit = Math.Abs(profit)
            Dim returnPrefix = If(String.IsNullOrWhiteSpace(dateText), "Bu sətirdə", dateText & " tarixində")
            Return $"{returnPrefix} {product} məhsulundan {returnQty:n2} ədəd qaytarma edilib. Bu satış deyil; əvvəl satılmış mal geri qayıtdığı üçün satış toplamından {returnSales:n2} ₼ çıxılır. Həmin malın maya tərəfi də {returnPurchase:n2} ₼ azalır. Bu sətir qazanc və ya zərər kimi yox, qaytarma kimi oxunmalıdır; ümumi mənfəətə təsiri {returnProfit:n2} ₼ azalma kimi düşür."
        End If

        Dim resultText As String
        ' Three outcomes by the profit sign. For example, sales 120 and cost 100 give profit 20,
        ' which is reported as a 20.00 ₼ gain.
        If profit > 0 Then
            resultText = $"bu satışdan {profit:n2} ₼ qazanc qalıb"
        ElseIf profit < 0 Then
            resultText = $"bu satışda {Math.Abs(profit):n2} ₼ zərər var"
        Else
            resultText = "bu satışda qazanc da, zərər də görünmür"
        End If

        ' Without a readable date the sentence falls back to a generic "in this row" opening.
        Dim datePrefix = If(String.IsNullOrWhiteSpace(dateText), "Bu sətirdə", dateText & " tarixində")

        Return $"{datePrefix} {product} məhsulundan {quantity:n2} ədəd satılıb. Müştəridən gələn satış pulu {salesTotal:n2} ₼-dir. Bu mal bizə {purchaseTotal:n2} ₼-ə başa gəlib. Satış pulundan malın maya dəyərini çıxanda {resultText}."
    End Function

    ''' <summary>
    ''' Empty for a null row, a missing column or a null value. Otherwise it parses the value's
    ''' string form with the current culture and reformats it as dd.MM.yyyy; text that will not
    ''' parse comes back trimmed as it is.
    ''' </summary>
    Private Shared Function ReadDateText(ByVal row As DataRow,
                                         ByVal columnName As String) As String
        If row Is Nothing OrElse
           Not row.Table.Columns.Contains(columnName) OrElse
           row.IsNull(columnName) Then
            Return String.Empty
        End If

        Dim dateValue As Date
        If Date.TryParse(Convert.ToString(row(columnName), CultureInfo.CurrentCulture),
                         CultureInfo.CurrentCulture,
                         DateTimeStyles.None,
                         dateValue) Then
            Return dateValue.ToString("dd.MM.yyyy", CultureInfo.CurrentCulture)
        End If

        Return Convert.ToString(row(columnName), CultureInfo.CurrentCulture).Trim()
    End Function

    ''' <summary>
    ''' Returns the fallback for a missing column, a null value or text that is blank after
    ''' trimming.
    ''' </summary>
    Private Shared Function ReadText(ByVal row As DataRow,
                                    ByVal columnName As String,
                                    ByVal fallback As String) As String
        If row Is Nothing OrElse
           Not row.Table.Columns.Contains(columnName) OrElse
           row.IsNull(columnName) Then
            Return fallback
        End If

        Dim value = Convert.ToString(row(columnName), CultureInfo.CurrentCulture).Trim()
        Return If(String.IsNullOrWhiteSpace(value), fallback, value)
    End Function

    ''' <summary>
    ''' Any missing, null or unconvertible value reads as 0, so that row falls into the "no gain, no
    ''' loss" wording instead of failing.
    ''' </summary>
    Private Shared Function ReadDecimal(ByVal row As DataRow,
                                        ByVal columnName As String) As Decimal
        If row Is Nothing OrElse
           Not row.Table.Columns.Contains(columnName) OrElse
           row.IsNull(columnName) Then
            Return 0D
        End If

        Try
            Return Convert.ToDecimal(row(columnName), CultureInfo.CurrentCulture)
        Catch
            Return 0D
        End Try
    End Function

    ''' <summary>
    ''' A single click only moves focus; a double click on a data row (handle 0 or more) opens the
    ''' detail.
    ''' </summary>
    Private Sub GridView_RowClick(ByVal sender As Object,
                                  ByVal e As RowClickEventArgs)
        If e.RowHandle < 0 OrElse e.Clicks < 2 Then Exit Sub
        ShowProfitRowDetail(e.RowHandle)
    End Sub

    Private Sub GridControl_KeyDown(ByVal sender As Object,
                                    ByVal e As KeyEventArgs)
        ' Enter on a focused data row opens the detail. Setting Handled keeps the grid from also
        ' acting on the key.
        If e.KeyCode <> Keys.Enter OrElse gridView.FocusedRowHandle < 0 Then Exit Sub
        e.Handled = True
        ShowProfitRowDetail(gridView.FocusedRowHandle)
    End Sub

    ''' <summary>
    ''' Detail button path: asks for a selection when no data row has focus.
    ''' </summary>
    Private Sub ShowFocusedProfitRowDetail()
        If gridView.FocusedRowHandle < 0 Then
            ModernMenfeetMessageBox.ShowInfo(Me,
                                            "Mənfəət paneli",
                                            "Detal üçün əvvəlcə cədvəldə bir sətir seçin.")
            Exit Sub
        End If

        ShowProfitRowDetail(gridView.FocusedRowHandle)
    End Sub

    ''' <summary>
    ''' Needs a loaded result, since BuildProfitSummaryExplanation reads currentResult without a
    ''' null check.
    ''' </summary>
    Private Sub ShowProfitSummaryDetail()
        If currentResult Is Nothing Then
            ModernMenfeetMessageBox.ShowInfo(Me,
                                            "Mənfəət paneli",
                                            "Ümumi detal üçün əvvəlcə hesabatı hesablayın.")
            Exit Sub
        End If

        ModernGridDetailDialog.ShowText(Me,
                                       If(showCustomerFilter, "Cari Mənfəət Paneli", "Mənfəət Paneli"),
                                       "Ümumi mənfəət izahı",
                                       BuildProfitSummaryExplanation())
    End Sub

    ''' <summary>
    ''' Passes the fields shown at the top of the dialog and the HesabIzah body field. That field
    ''' holds text only after EnrichProfitRows has run for the current table.
    ''' </summary>
    Private Sub ShowProfitRowDetail(ByVal rowHandle As Integer)
        ModernGridDetailDialog.Show(Me,
                                    If(showCustomerFilter, "Cari Mənfəət Paneli", "Mənfəət Paneli"),
                                    gridView,
                                    rowHandle,
                                    New String() {"mehsul", "barkod", "cariad", "tarix1"},
                                    New String() {"HesabIzah"},
                                    BuildDetailContextText())
    End Sub

    ''' <summary>
    ''' Builds the summary text from currentResult only; every number comes from the service and
    ''' none is recomputed here. The caller has already ruled out a Nothing result.
    ''' </summary>
    Private Function BuildProfitSummaryExplanation() As String
        Dim contextText = BuildDetailContextText()

        Dim returnText As String
        ' The return paragraph appears only when the service counted return rows, and cites its
        ' ReturnTotal.
        If currentResult.ReturnRowCount > 0 Then
            returnText = $"Bu dövrdə {currentResult.ReturnRowCount:n0} qaytarma sətri var. Qaytarmalar satış deyil; əvvəlki satışdan geri dönən mallardır. Ona görə satış toplamından {currentResult.ReturnTotal:n2} ₼ çıxılmış kimi düşünülməlidir."
        Else
            returnText = "Bu dövrdə qaytarma sətri görünmür."
        End If

        Dim resultText As String
        If currentResult.ProfitTotal > 0 Then
            resultText = $"Nəticədə {currentResult.ProfitTotal:n2} ₼ qazanc qalıb."
        ElseIf currentResult.ProfitTotal < 0 Then
            resultText = $"Nəticədə {Math.Abs(currentResult.ProfitTotal):n2} ₼ mənfi nəticə var."
        Else
            resultText = "Nəticədə qazanc və ya mənfi nəticə görünmür."
        End If

        Dim percentText As String
        ' The text states percent = profit / cost x 100, for example 250 / 1000 x 100 = 25%. The
        ' figure printed is the service's ProfitPercent. With zero cost the text says no percent
        ' was computed.
        If currentResult.PurchaseTotal <> 0 Then
            percentText = $"Faiz belə hesablanıb: qazanc {currentResult.ProfitTotal:n2} ₼ maya dəyərinə {currentResult.PurchaseTotal:n2} ₼ bölünüb və 100-ə vurulub. Buna görə mənfəət faizi {currentResult.ProfitPercent:n2}% görünür."
        Else
            percentText = "Maya dəyəri 0 olduğu üçün mənfəət faizi hesablanmayıb."
        End If

        Return contextText & Environment.NewLine & Environment.NewLine & $"Bu hesabatda satış toplamı {currentResult.SalesTotal:n2} ₼-dir. Bu rəqəm qaytarmalar çıxıldıqdan sonra qalan satış məbləği kimi oxunmalıdır. Satılan malların bizə maya dəyəri {currentResult.PurchaseTotal:n2} ₼ olub. " & returnText & Environment.NewLine & Environment.NewLine &
            "Sadə hesab: satış məbləğindən maya dəyərini çıxırıq. " & resultText &
            $" Cəmi satılan/qaytarılan miqdar {currentResult.SoldQuantity:n2}, sətir sayı {currentResult.RowCount:n0}-dır." & Environment.NewLine & Environment.NewLine & percentText &
            " İstəsəniz faizi satış məbləğinə görə də hesablamaq olar, amma bu panel hazırda qazancı maya dəyərinə görə göstərir."
    End Function

    ''' <summary>
    ''' Range sentence shared by the summary and the row dialogs; empty when either date editor is
    ''' empty.
    ''' </summary>
    Private Function BuildDetailContextText() As String
        If dateFromEdit.EditValue Is Nothing OrElse
           dateToEdit.EditValue Is Nothing Then
            Return String.Empty
        End If

        Dim firstDate As Date = Convert.ToDateTime(dateFromEdit.EditValue, CultureInfo.CurrentCulture)
        Dim lastDate As Date = Convert.ToDateTime(dateToEdit.EditValue, CultureInfo.CurrentCulture)
        Return $"{firstDate:dd.MM.yyyy} - {lastDate:dd.MM.yyyy} aralığı üzrə baxırsınız."
    End Function

    ''' <summary>
    ''' Builds up to two messages: price warnings, then insight counts. Each link is shown only when
    ''' its count is above zero. The row takes height 70 when any message exists and 0 otherwise.
    ''' </summary>
    Private Sub UpdateActionPanel()
        ' A missing result becomes an empty list, so Count and the later checks work without a
        ' null test.
        Dim warnings = If(currentResult?.PriceWarnings,
                          New List(Of MenfeetPriceWarning)())
        Dim hasWarnings = warnings.Count > 0
        Dim messages As New List(Of String)

        If hasWarnings Then
            ' Distinct IdMal values count the products involved. For example, three warnings on
            ' products 7, 7 and 9 read as 3 problem sales across 2 products.
            Dim affectedProducts = warnings.Select(Function(item) item.IdMal).Distinct().Count()
            messages.Add($"Diqqət: {warnings.Count} problemli satış ({affectedProducts} məhsul), təsir {FormatMoney(currentResult.WarningImpactTotal)} ({currentResult.WarningImpactPercent:n2}%)")
        End If

        If currentResult IsNot Nothing Then
            Dim insightParts As New List(Of String)

            If currentResult.TopProfitProductCount > 0 Then
                insightParts.Add($"Ən gəlirli: {currentResult.TopProfitProductCount} məhsul")
            End If

            If currentResult.WeakProfitProductCount > 0 Then
                insightParts.Add($"Zəif mənfəət: {currentResult.WeakProfitProductCount} məhsul")
            End If

            If currentResult.ReturnRowCount > 0 Then
                insightParts.Add($"Qaytarma: {currentResult.ReturnRowCount} sətir")
            End If

            If insightParts.Count > 0 Then
                messages.Add(String.Join("  /  ", insightParts))
            End If
        End If

        viewWarningsLink.Visible = hasWarnings
        fixWarningsLink.Visible = hasWarnings
        topProfitLink.Visible = currentResult IsNot Nothing AndAlso currentResult.TopProfitProductCount > 0
        weakProfitLink.Visible = currentResult IsNot Nothing AndAlso currentResult.WeakProfitProductCount > 0
        returnsLink.Visible = currentResult IsNot Nothing AndAlso currentResult.ReturnRowCount > 0

        If messages.Count = 0 Then
            warningPanel.Visible = False
            rootLayout.RowStyles(2).Height = 0
        Else
            ' Messages are separated by a vertical bar, while insight parts inside the second
            ' message are separated by slashes.
            warningLabel.Text = String.Join("  |  ", messages)
            warningPanel.Visible = True
            rootLayout.RowStyles(2).Height = 70
        End If
    End Sub

    ''' <summary>
    ''' Filters on the same rule that GridView_RowStyle uses to highlight (purchase price above net
    ''' price), so the rows it shows are the highlighted rows.
    ''' </summary>
    Private Sub ViewWarningsLink_LinkClicked(ByVal sender As Object,
                                             ByVal e As LinkLabelLinkClickedEventArgs)
        If currentResult Is Nothing OrElse currentResult.PriceWarnings.Count = 0 Then Exit Sub

        ApplyGridFilter("[Satis Oncesi Alis Qiymet] > [Net Qiymet]",
                        "Alış qiyməti satış qiymətindən yüksək olan sətrlər göstərilir")
    End Sub

    ''' <summary>
    ''' After confirmation, asks the service to take purchase prices from the stock cards for the
    ''' listed warnings, then shows the service's message. It reloads only when at least one row
    ''' changed, which recomputes totals and warnings from the stored data.
    ''' </summary>
    Private Sub FixWarningsLink_LinkClicked(ByVal sender As Object,
                                            ByVal e As LinkLabelLinkClickedEventArgs)
        If currentResult Is Nothing OrElse currentResult.PriceWarnings.Count = 0 Then Exit Sub

        Dim questionText = "Problemli satış sətrlərinin alış qiyməti stok kartındakı son alış qiyməti ilə yenilənəcək." & Environment.NewLine & Environment.NewLine & "Davam edilsin?"
        If Not ModernMenfeetMessageBox.ShowConfirm(Me, "Qiymət yeniləmə", questionText, "Bəli", "Xeyr") Then Exit Sub

        Try
            ' The link stays disabled during the update so a second click cannot run it twice;
            ' Finally enables it again.
            fixWarningsLink.Enabled = False
            Cursor = Cursors.WaitCursor

            Dim updateResult = service.UpdatePurchasePricesFromStock(currentResult.PriceWarnings)
            ModernMenfeetMessageBox.ShowInfo(Me, "Yeniləmə nəticəsi", updateResult.Message)

            If updateResult.UpdatedRows > 0 Then
                LoadProfit()
            End If
        Catch ex As Exception
            ModernMenfeetMessageBox.ShowError(Me, "Yeniləmə xətası", ex.Message)
        Finally
            fixWarningsLink.Enabled = True
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Filters on the boolean InsightTopProfit field of the result table; the link does nothing
    ''' when the count is zero.
    ''' </summary>
    Private Sub TopProfitLink_LinkClicked(ByVal sender As Object,
                                          ByVal e As LinkLabelLinkClickedEventArgs)
        If currentResult Is Nothing OrElse currentResult.TopProfitProductCount = 0 Then Exit Sub

        ApplyGridFilter("[InsightTopProfit] = True",
                        "Ən gəlirli məhsulların satış sətrləri göstərilir")
    End Sub

    Private Sub WeakProfitLink_LinkClicked(ByVal sender As Object,
                                           ByVal e As LinkLabelLinkClickedEventArgs)
        If currentResult Is Nothing OrElse currentResult.WeakProfitProductCount = 0 Then Exit Sub

        ApplyGridFilter("[InsightWeakProfit] = True",
                        "Zəif mənfəət verən məhsulların satış sətrləri göstərilir")
    End Sub

    ''' <summary>
    ''' Filters on the InsightReturn flag, which is kept apart from the negative-quantity test the
    ''' explanation text uses.
    ''' </summary>
    Private Sub ReturnsLink_LinkClicked(ByVal sender As Object,
                                        ByVal e As LinkLabelLinkClickedEventArgs)
        If currentResult Is Nothing OrElse currentResult.ReturnRowCount = 0 Then Exit Sub

        ApplyGridFilter("[InsightReturn] = True",
                        "Qaytarma sətrləri göstərilir")
    End Sub

    Private Sub ClearFilterLink_LinkClicked(ByVal sender As Object,
                                            ByVal e As LinkLabelLinkClickedEventArgs)
        ClearGridFilter(True)
    End Sub

    ''' <summary>
    ''' Replaces any earlier filter, since only one filter string is active at a time, and shows the
    ''' "show all" link with a status line that describes the filter.
    ''' </summary>
    Private Sub ApplyGridFilter(ByVal filterExpression As String,
                                ByVal statusText As String)
        gridView.ActiveFilterString = filterExpression
        clearFilterLink.Visible = True
        statusLabel.Text = statusText
    End Sub

    ''' <summary>
    ''' Always removes the filter. The status line is rewritten only when asked and a result exists,
    ''' so the "select a customer" prompt survives the calls LoadProfit makes.
    ''' </summary>
    Private Sub ClearGridFilter(ByVal updateStatus As Boolean)
        gridView.ActiveFilterString = String.Empty
        clearFilterLink.Visible = False

        If updateStatus AndAlso currentResult IsNot Nothing Then
            statusLabel.Text = "Bütün satış sətrləri göstərilir"
        End If
    End Sub

    ''' <summary>
    ''' Highlights in yellow each data row whose purchase price is above its net price. For example,
    ''' purchase 12 against net 10 is highlighted, while equal prices are not.
    ''' </summary>
    Private Sub GridView_RowStyle(ByVal sender As Object,
                                  ByVal e As RowStyleEventArgs)
        If e.RowHandle < 0 Then Exit Sub

        Dim netPrice = ToDecimal(gridView.GetRowCellValue(e.RowHandle, "Net Qiymet"))
        Dim purchasePrice = ToDecimal(gridView.GetRowCellValue(e.RowHandle, "Satis Oncesi Alis Qiymet"))

        If purchasePrice > netPrice Then
            e.Appearance.BackColor = Color.FromArgb(255, 248, 225)
            e.Appearance.ForeColor = Color.FromArgb(80, 50, 0)
        End If
    End Sub

    ''' <summary>
    ''' Null and DBNull become 0, so a row without a purchase price reads as 0 and is never
    ''' highlighted.
    ''' </summary>
    Private Shared Function ToDecimal(ByVal value As Object) As Decimal
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
        Return Convert.ToDecimal(value)
    End Function

    ''' <summary>
    ''' Two decimals in the current culture's grouping, followed by the ₼ sign.
    ''' </summary>
    Private Shared Function FormatMoney(ByVal value As Decimal) As String
        Return value.ToString("n2", CultureInfo.CurrentCulture) & " ₼"
    End Function

End Class
