Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Holds what LoadReportData hands back to the base form. The constructor starts Metrics as an
''' empty list and the texts as empty strings, so callers can Add metrics and concatenate text
''' without null checks. Table starts as Nothing until a load sets it.
''' </summary>
Public Class ModernReportResult
    Public Sub New()
        Metrics = New List(Of ReportMetric)()
        StatusText = String.Empty
        InsightText = String.Empty
        InsightKind = ModernReportInsightKind.Info
    End Sub

    Public Property Table As DataTable
    Public Property Metrics As List(Of ReportMetric)
    Public Property StatusText As String
    Public Property InsightText As String
    Public Property InsightKind As ModernReportInsightKind
    Public Property PresentationData As Object
End Class

''' <summary>
''' One summary tile. Value is an already formatted string, so LoadReportData formats the numbers
''' with "n0" before storing them; under a culture with comma grouping, 1234 becomes "1,234".
''' </summary>
Public Class ReportMetric
    Public Sub New(title As String, value As String, accentColor As Color)
        Me.Title = title
        Me.Value = value
        Me.AccentColor = accentColor
    End Sub

    Public Property Title As String
    Public Property Value As String
    Public Property AccentColor As Color
End Class

''' <summary>
''' Pairs a caption with the Action run on click. ConfigureResultActions builds these as closures
''' over the form and the current result.
''' </summary>
Public Class ReportActionLink
    Public Sub New(caption As String, onClick As Action)
        Me.Caption = caption
        Me.OnClick = onClick
    End Sub

    Public Property Caption As String
    Public Property OnClick As Action
End Class

''' <summary>
''' Shows a purchase-order proposal grid that loads nothing until the user asks for it.
''' selectedRange and selectedFilter hold the user's choices, and both buttons lead to
''' ReloadFromCurrentEditors. Before each load, the current choices are copied into activeFilter so
''' the load works on its own snapshot. After the load, the grid is reshaped, quick actions are
''' attached, and cells are coloured by the hidden Prioritet value.
''' </summary>
Public Class SifarisHazirlamaForm
    Inherits ModernReportGridForm

    Private ReadOnly criteriaLabel As New Label()
    Private ReadOnly chooseButton As New Button()
    Private ReadOnly prepareButton As New Button()
    Private selectedRange As ReportDateRange = ReportPeriodHelper.AllPeriods()
    ''' <summary>
    ''' Field initializers run in declaration order, so selectedFilter exists before activeFilter
    ''' copies it. CreateDefaultFilter and CopyFilter are Shared, which lets these initializers call
    ''' them.
    ''' </summary>
    Private selectedFilter As SifarisHazirlamaService.SifarisHazirlamaFilter = CreateDefaultFilter()
    Private activeFilter As SifarisHazirlamaService.SifarisHazirlamaFilter = CopyFilter(selectedFilter)
    Private highlightBaseFont As Font
    Private highlightFont As Font

    ''' <summary>
    ''' The base constructor has already run when these steps start. The range is pushed to the
    ''' editors and the label is filled, so the form shows the default criteria before any load has
    ''' happened.
    ''' </summary>
    Public Sub New()
        MyBase.New("Sifaris Hazirlama", "Tedarukcuye gore sade sifaris teklifi", False)
        SetHeaderFilterPanelVisible(False)
        SetOptionsPanel(BuildCommandPanel(), 74)
        ApplyRangeToEditors(selectedRange)
        UpdateCriteriaLabel()
        AddHandler Disposed, Sub() If highlightFont IsNot Nothing Then highlightFont.Dispose()
    End Sub

    ''' <summary>
    ''' Turning off the automatic load leaves the grid idle on open. The only loads started in this
    ''' file come from the prepare button or from confirming the dialog.
    ''' </summary>
    Protected Overrides ReadOnly Property AutoLoadOnShown As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The text here quotes a limit of 3, which must stay in step with MaksimumQaliq = 3 in
    ''' CreateDefaultFilter and with the "3" fallbacks in UpdateCriteriaLabel and BuildStatusText.
    ''' </summary>
    Protected Overrides Sub ConfigureInitialIdleState()
        SetIdleState(
            "Sifaris hazirlanmayib.",
            "Default qaliq limiti 3-dur. Secimler duymesinden limiti deyise ve ya birbasa Teklif hazirla basa bilersiniz.",
            ModernReportInsightKind.Info)
    End Sub

    Protected Overrides Function GetInitialRange() As ReportDateRange
        Return selectedRange
    End Function

    ''' <summary>
    ''' Copies the filter instead of sharing it, so the load uses its own object even if
    ''' selectedFilter is later replaced through the dialog.
    ''' </summary>
    Protected Overrides Sub BeforeLoadReportData(range As ReportDateRange)
        activeFilter = CopyFilter(selectedFilter)
    End Sub

    ''' <summary>
    ''' The table is loaded first, and the summary is then derived from that same table and range.
    ''' The status text, the insight text, the insight kind and four metric tiles all come from that
    ''' one summary.
    ''' </summary>
    Protected Overrides Function LoadReportData(range As ReportDateRange) As ModernReportResult
        Dim table = SifarisHazirlamaService.LoadSuggestions(range, activeFilter)
        Dim summary = SifarisHazirlamaService.BuildSummary(table, range)

        Dim result As New ModernReportResult With {
            .Table = table,
            .StatusText = BuildStatusText(summary),
            .InsightText = BuildInsightText(summary),
            .InsightKind = summary.InsightKind
        }
        ' Tiles are added in display order: suppliers, products without a supplier, products, and
        ' then the total quantity to order.
        result.Metrics.Add(New ReportMetric("Tedarukcu", summary.SupplierCount.ToString("n0"), Color.FromArgb(0, 150, 136)))
        result.Metrics.Add(New ReportMetric("Tedarukcusuz", summary.WithoutSupplierCount.ToString("n0"), Color.FromArgb(245, 124, 0)))
        result.Metrics.Add(New ReportMetric("Mehsul", summary.ProductCount.ToString("n0"), Color.FromArgb(30, 136, 229)))
        result.Metrics.Add(New ReportMetric("Sifaris edilecek", summary.TotalOrderQuantity.ToString("n0"), Color.FromArgb(63, 81, 181)))
        Return result
    End Function

    ''' <summary>
    ''' Every column is hidden first, and only the seven configured columns are shown again, at
    ''' positions 0 to 6. With ColumnAutoWidth off, their widths add up to
    ''' 245+360+95+130+260+115+145 = 1350 px, which can be wider than the view.
    ''' </summary>
    Protected Overrides Sub ConfigureResultGrid(view As GridView, table As DataTable)
        For Each column As GridColumn In view.Columns
            column.Visible = False
        Next

        view.OptionsView.ColumnAutoWidth = False
        view.OptionsView.ShowFooter = True
        view.OptionsBehavior.Editable = False
        ' Clears any grouping or sorting left over from a quick action on the previous result, so
        ' each new load starts flat.
        view.ClearGrouping()
        view.ClearSorting()

        ConfigureTextColumn("Tedarukcu", "Tedarukcu", 0, 245)
        ConfigureTextColumn("MehsulAdi", "Mehsul", 1, 360)
        ConfigureNumberColumn("QalanMiqdar", "Hazir qaliq", 2, 95, "n0")
        ConfigureNumberColumn("SifarisMiqdari", "Sifaris edilecek", 3, 130, "n0")
        ConfigureTextColumn("SifarisSebebi", "Sebeb", 4, 260)
        ConfigureTextColumn("SatisGucu", "Durum", 5, 115)
        ConfigureTextColumn("TedarukcuMenbeyi", "Tedarukcu menbeyi", 6, 145)
        ' The footer turned on above is where this sum of order quantities appears.
        AddSum("SifarisMiqdari", "{0:n0}")

        ' Prioritet stays hidden but must remain in the table, because sorting, the "Tecili"
        ' filter and cell highlighting all read it.
        Dim priorityColumn = view.Columns.ColumnByFieldName("Prioritet")
        If priorityColumn IsNot Nothing Then priorityColumn.Visible = False

        HideColumn("Sira")
        HideColumn("TedarukcuId")
        HideColumn("idmehsul")
        HideColumn("Kod")
        HideColumn("Barkod")
        HideColumn("SatilanMiqdar")
        HideColumn("GunlukSatis")
        HideColumn("StokGun")
        HideColumn("HedefGun")
        HideColumn("HedefMiqdar")
        HideColumn("AlisQiymeti")
        HideColumn("SifarisDeyeri")
        HideColumn("SatisQiymeti")
        HideColumn("ProqnozSatisDeyeri")
        HideColumn("ProqnozMenfeet")
        HideColumn("SatisMebleg")
        HideColumn("MayaDeyeri")
        HideColumn("Menfeet")
        HideColumn("MenfeetGucu")
        HideColumn("SatisSenedSayi")
        HideColumn("SonSatisTarixi")
        HideColumn("ReportRowKind")
        HideColumn("AnalizBasTarix")
        HideColumn("AnalizSonTarix")
        HideColumn("AnalizGunSayi")
        HideColumn("DetailText")

        Dim supplierColumn = view.Columns.ColumnByFieldName("Tedarukcu")
        Dim productColumn = view.Columns.ColumnByFieldName("MehsulAdi")
        ' Pinning the supplier column to the left keeps it visible while the wide grid scrolls
        ' horizontally.
        If supplierColumn IsNot Nothing Then supplierColumn.Fixed = FixedStyle.Left
        ' The three-level sort is applied only when all three columns exist. Otherwise the grid
        ' stays unsorted, because ClearSorting ran earlier.
        If priorityColumn IsNot Nothing AndAlso supplierColumn IsNot Nothing AndAlso productColumn IsNot Nothing Then
            view.SortInfo.ClearAndAddRange(New GridColumnSortInfo() {
                New GridColumnSortInfo(supplierColumn, ColumnSortOrder.Ascending),
                New GridColumnSortInfo(priorityColumn, ColumnSortOrder.Descending),
                New GridColumnSortInfo(productColumn, ColumnSortOrder.Ascending)
            })
        End If
    End Sub

    ''' <summary>
    ''' The filter strings are DevExpress criteria expressions over columns, and some of those
    ''' columns are hidden. The "Tecili" filter uses the same &gt;= 90 threshold as the red
    ''' highlight in CustomizeRowCellStyle.
    ''' </summary>
    Protected Overrides Sub ConfigureResultActions(result As ModernReportResult)
        SetActionLinks(New ReportActionLink() {
            New ReportActionLink("Tecili", Sub()
                                               ApplyGridFilter("[Prioritet] >= 90", "Tecili sifaris setirleri gosterilir.")
                                           End Sub),
            New ReportActionLink("Guclu geden", Sub()
                                                    ApplyGridFilter("[SatisGucu] = 'Guclu gedir'", "Guclu geden mehsullar gosterilir.")
                                                End Sub),
            New ReportActionLink("Tedarukcusuz", Sub()
                                                     ApplyGridFilter("[TedarukcuId] <= 1", "Tedarukcusu tapilmayan mehsullar gosterilir.")
                                                 End Sub),
            New ReportActionLink("Tedarukcuye gore qrupla", Sub()
                                                               GroupBySupplier()
                                                           End Sub),
            New ReportActionLink("Hamisi", Sub()
                                               ' This restores the status text captured from this
                                               ' load's result, and also removes any supplier
                                               ' grouping added by GroupBySupplier.
                                               ClearGridFilter(result.StatusText)
                                               View.ClearGrouping()
                                           End Sub)})
    End Sub

    ''' <summary>
    ''' Negative row handles are not data rows, so they keep their default look. Every data cell is
    ''' reset to white before any highlight, so a cell that fails a later check stays plain.
    ''' </summary>
    Protected Overrides Sub CustomizeRowCellStyle(view As GridView, e As RowCellStyleEventArgs)
        If e.RowHandle < 0 OrElse e.Column Is Nothing Then Return

        e.Appearance.BackColor = Color.White

        Dim priorityColumn = view.Columns.ColumnByFieldName("Prioritet")
        If priorityColumn Is Nothing Then Return

        Dim priority As Integer
        Dim priorityValue = view.GetRowCellValue(e.RowHandle, priorityColumn)
        ' A DBNull or non-integer priority fails to parse, and the cell then stays white.
        If Not Integer.TryParse(Convert.ToString(priorityValue), priority) Then Return

        ' Only the stock, quantity and reason cells are coloured; the rest of the row stays white.
        ' For example, priority 92 gives a red bold cell, 80 gives amber, and 74 gives no
        ' highlight.
        Dim columnCanHighlight = e.Column.FieldName = "QalanMiqdar" OrElse
                                 e.Column.FieldName = "SifarisMiqdari" OrElse
                                 e.Column.FieldName = "SifarisSebebi"
        If Not columnCanHighlight Then Return

        If priority >= 90 Then
            e.Appearance.BackColor = Color.FromArgb(255, 235, 238)
            e.Appearance.ForeColor = Color.FromArgb(183, 28, 28)
            ' A bold copy is made only when an existing font is present to base it on.
            If e.Appearance.Font IsNot Nothing Then
                If e.Appearance.Font IsNot highlightFont AndAlso e.Appearance.Font IsNot highlightBaseFont Then
                    If highlightFont IsNot Nothing Then highlightFont.Dispose()
                    highlightBaseFont = e.Appearance.Font
                    highlightFont = New Font(highlightBaseFont, FontStyle.Bold)
                End If
                e.Appearance.Font = highlightFont
            End If
        ElseIf priority >= 75 Then
            e.Appearance.BackColor = Color.FromArgb(255, 248, 225)
            e.Appearance.ForeColor = Color.FromArgb(92, 58, 0)
        End If
    End Sub

    ''' <summary>
    ''' Builds a one-row strip with three columns. The label takes all remaining width (100
    ''' percent), and the two buttons get fixed widths of 140 and 145 px. The prepare button reloads
    ''' at once with the current choices, while the choose button opens the dialog first.
    ''' </summary>
    Private Function BuildCommandPanel() As Control
        Dim root As New Panel With {
            .Dock = DockStyle.Fill,
            .BackColor = Color.White,
            .Padding = New Padding(14, 10, 14, 8),
            .Margin = New Padding(0, 0, 0, 8)
        }

        Dim layout As New TableLayoutPanel With {
            .Dock = DockStyle.Fill,
            .ColumnCount = 3,
            .RowCount = 1,
            .BackColor = Color.White
        }
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 140.0F))
        layout.ColumnStyles.Add(New ColumnStyle(SizeType.Absolute, 145.0F))
        root.Controls.Add(layout)

        criteriaLabel.Dock = DockStyle.Fill
        criteriaLabel.TextAlign = ContentAlignment.MiddleLeft
        criteriaLabel.ForeColor = Color.FromArgb(31, 41, 55)
        criteriaLabel.Font = New Font("Segoe UI", 9.5F, FontStyle.Bold)
        criteriaLabel.AutoEllipsis = True
        layout.Controls.Add(criteriaLabel, 0, 0)

        ConfigurePanelButton(chooseButton, "Secimler")
        ConfigurePanelButton(prepareButton, "Teklif hazirla")
        AddHandler chooseButton.Click, AddressOf ChooseButton_Click
        AddHandler prepareButton.Click, Sub() ReloadFromCurrentEditors()

        layout.Controls.Add(chooseButton, 1, 0)
        layout.Controls.Add(prepareButton, 2, 0)

        Return root
    End Function

    Private Sub ConfigurePanelButton(button As Button, text As String)
        button.Text = text
        button.Dock = DockStyle.Fill
        button.Margin = New Padding(8, 5, 0, 5)
        ' The highlight colour is picked by comparing the caption text, so changing the "Teklif
        ' hazirla" caption also changes this button's colour.
        button.BackColor = If(text = "Teklif hazirla", Color.FromArgb(255, 193, 7), Color.White)
        button.ForeColor = Color.FromArgb(31, 41, 55)
        button.FlatStyle = FlatStyle.Flat
        button.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
    End Sub

    ''' <summary>
    ''' The dialog starts from the current range and filter. On cancel nothing changes. On OK both
    ''' choices are replaced, the editors and label are refreshed, and a reload runs; its
    ''' BeforeLoadReportData then snapshots the new filter.
    ''' </summary>
    Private Sub ChooseButton_Click(sender As Object, e As EventArgs)
        Using dialog As New SifarisHazirlamaSecimForm(selectedRange, selectedFilter)
            If dialog.ShowDialog(Me) <> DialogResult.OK Then Return
            selectedRange = dialog.SelectedRange
            selectedFilter = dialog.SelectedFilter
            ApplyRangeToEditors(selectedRange)
            UpdateCriteriaLabel()
            ReloadFromCurrentEditors()
        End Using
    End Sub

    ''' <summary>
    ''' Missing values fall back to the defaults "3" and "10". A null TedarukcusuzDaxil counts as
    ''' included and a null YalnizCoxSatilan counts as off, so the default filter yields "Hazir
    ''' kriteriya: qaliq 3 ve daha az | sifaris 10 eded | hamisi | tedarukcusuz daxil".
    ''' </summary>
    Private Sub UpdateCriteriaLabel()
        Dim limit = If(selectedFilter IsNot Nothing AndAlso selectedFilter.MaksimumQaliq.HasValue, selectedFilter.MaksimumQaliq.Value.ToString("n0"), "3")
        Dim orderQuantity = If(selectedFilter IsNot Nothing AndAlso selectedFilter.SifarisMiqdari.HasValue, selectedFilter.SifarisMiqdari.Value.ToString("n0"), "10")
        Dim suppliers = If(selectedFilter Is Nothing OrElse Not selectedFilter.TedarukcusuzDaxil.GetValueOrDefault(True), "yalniz tedarukculu", "tedarukcusuz daxil")
        Dim strength = If(selectedFilter Is Nothing OrElse Not selectedFilter.YalnizCoxSatilan.GetValueOrDefault(False), "hamisi", "yalniz guclu gedenler")
        criteriaLabel.Text = "Hazir kriteriya: qaliq " & limit & " ve daha az | sifaris " & orderQuantity & " eded | " & strength & " | " & suppliers
    End Sub

    ''' <summary>
    ''' HedefGun is left as Nothing, while every other criterion gets an explicit value.
    ''' </summary>
    Private Shared Function CreateDefaultFilter() As SifarisHazirlamaService.SifarisHazirlamaFilter
        Return New SifarisHazirlamaService.SifarisHazirlamaFilter With {
            .HedefGun = Nothing,
            .MinimumSatisMiqdari = 0D,
            .MaksimumQaliq = 3D,
            .SifarisMiqdari = 10D,
            .TedarukcusuzDaxil = True,
            .YalnizCoxSatilan = False
        }
    End Function

    ''' <summary>
    ''' Copies the filter field by field, so a property later added to the filter type must also be
    ''' added here, or snapshots will lose it. A Nothing source yields a fresh default filter.
    ''' </summary>
    Private Shared Function CopyFilter(source As SifarisHazirlamaService.SifarisHazirlamaFilter) As SifarisHazirlamaService.SifarisHazirlamaFilter
        If source Is Nothing Then Return CreateDefaultFilter()
        Return New SifarisHazirlamaService.SifarisHazirlamaFilter With {
            .HedefGun = source.HedefGun,
            .MinimumSatisMiqdari = source.MinimumSatisMiqdari,
            .MaksimumQaliq = source.MaksimumQaliq,
            .SifarisMiqdari = source.SifarisMiqdari,
            .TedarukcusuzDaxil = source.TedarukcusuzDaxil,
            .YalnizCoxSatilan = source.YalnizCoxSatilan
        }
    End Function

    ''' <summary>
    ''' A Nothing summary and zero products both lead to the hint about widening the criteria.
    ''' </summary>
    Private Function BuildInsightText(summary As SifarisHazirlamaService.Summary) As String
        If summary Is Nothing OrElse summary.ProductCount = 0 Then
            Return "Bu qaliq limiti ile sifaris teklifi tapilmadi. Limiti artirin ve ya guclu geden filtirini hamisi olaraq secin."
        End If
        Return "Sistem qaliq limitine dusen mehsullari tedarukcuye gore sifaris siyahisina saldi. Esas baxilacaq yer tedarukcu, qaliq ve sifaris miqdaridir."
    End Function

    ''' <summary>
    ''' Takes the limit from selectedFilter with a "3" fallback. For example, 12 products under
    ''' limit 3 give "Qaliq 3 ve daha az olan 12 mehsul ucun sifaris hazirlandi."
    ''' </summary>
    Private Function BuildStatusText(summary As SifarisHazirlamaService.Summary) As String
        Dim limit = If(selectedFilter IsNot Nothing AndAlso selectedFilter.MaksimumQaliq.HasValue, selectedFilter.MaksimumQaliq.Value.ToString("n0"), "3")
        If summary Is Nothing OrElse summary.ProductCount = 0 Then
            Return "Qaliq " & limit & " ve daha az olan mehsul tapilmadi."
        End If
        Return "Qaliq " & limit & " ve daha az olan " & summary.ProductCount.ToString("n0") & " mehsul ucun sifaris hazirlandi."
    End Function

    ''' <summary>
    ''' Any quick filter is cleared first, and the status message is replaced, so the grouping
    ''' always covers every row. GroupIndex 0 makes supplier the only group level, and expanding all
    ''' groups keeps the rows visible.
    ''' </summary>
    Private Sub GroupBySupplier()
        ClearGridFilter("Sifarisler tedarukcuye gore qruplandirildi.")
        View.ClearGrouping()
        Dim supplierColumn = View.Columns.ColumnByFieldName("Tedarukcu")
        If supplierColumn Is Nothing Then Return
        supplierColumn.GroupIndex = 0
        View.ExpandAllGroups()
    End Sub

    ''' <summary>
    ''' Existing summaries are cleared first, so repeated grid configuration does not stack
    ''' duplicate sums. A missing column is silently skipped.
    ''' </summary>
    Private Sub AddSum(fieldName As String, format As String)
        Dim column = View.Columns.ColumnByFieldName(fieldName)
        If column Is Nothing Then Return
        column.Summary.Clear()
        column.Summary.Add(New GridColumnSummaryItem(SummaryItemType.Sum, fieldName, format))
    End Sub
End Class
