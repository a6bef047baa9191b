''' <summary>
''' Three-page wizard: report scope (all groups or one group), period (date range or all time), and
''' result. The group list is loaded once, when the form is first shown. Next on the period page
''' validates the input, runs the report query off the UI thread, and moves to the result page
''' itself.
''' </summary>
Public Class MehsulQrupSatisWizardForm
    Inherits ModernReportWizardFormBase

    ''' <summary>
    ''' Pages are kept as fields so WizardNextClick can tell which page raised Next by comparing
    ''' references.
    ''' </summary>
    Private ReadOnly groupPage As DevExpress.XtraWizard.WizardPage
    Private ReadOnly periodPage As DevExpress.XtraWizard.WizardPage
    Private ReadOnly resultPage As DevExpress.XtraWizard.WizardPage

    ''' <summary>
    ''' Item value 0 means all groups and 1 means one chosen group; IsSingleSelection reads this
    ''' value, not the index.
    ''' </summary>
    Private ReadOnly groupMode As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' Starts disabled because the default scope is all groups. It is bound to the table from
    ''' LoadGroupsAsync, showing Qrup and returning QrupId as its EditValue.
    ''' </summary>
    Private ReadOnly groupLookup As DevExpress.XtraEditors.LookUpEdit
    ''' <summary>
    ''' Item value 0 means a date range and 1 means all time; PeriodModeChanged, WizardNextClick and
    ''' LoadResultAsync all read it.
    ''' </summary>
    Private ReadOnly periodMode As DevExpress.XtraEditors.RadioGroup
    Private ReadOnly startDate As DevExpress.XtraEditors.DateEdit
    Private ReadOnly endDate As DevExpress.XtraEditors.DateEdit
    ''' <summary>
    ''' Stops the group list from loading again if OnShown runs more than once; it is reset on
    ''' failure so a later showing retries.
    ''' </summary>
    Private groupsLoaded As Boolean

    Public Sub New()
        MyBase.New("Qrupa görə satılan məhsullar")

        groupMode = New DevExpress.XtraEditors.RadioGroup() With {.Dock = DockStyle.Top, .Height = 100}
        groupMode.Properties.Columns = 2
        groupMode.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Bütün qruplar"))
        groupMode.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Seçilmiş qrup"))
        groupMode.SelectedIndex = 0
        StyleRadioGroup(groupMode)

        groupLookup = New DevExpress.XtraEditors.LookUpEdit() With {.Dock = DockStyle.Top, .Height = 44, .Enabled = False}
        groupLookup.Properties.NullText = "Qrup seçin..."
        groupLookup.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInEditor
        groupLookup.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        groupLookup.Properties.DisplayMember = "Qrup"
        groupLookup.Properties.ValueMember = "QrupId"
        StyleLookup(groupLookup)
        ' The handler is attached after the default selection is set, so it does not run during
        ' construction and the lookup keeps its initial disabled state.
        AddHandler groupMode.SelectedIndexChanged, AddressOf GroupModeChanged

        periodMode = New DevExpress.XtraEditors.RadioGroup() With {.Dock = DockStyle.Top, .Height = 90}
        periodMode.Properties.Columns = 2
        periodMode.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(0, "Tarix aralığı"))
        periodMode.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(1, "Bütün dövr"))
        periodMode.SelectedIndex = 0
        StyleRadioGroup(periodMode)
        ' Attached after the default is set, so PeriodModeChanged first runs only when the user
        ' switches mode.
        AddHandler periodMode.SelectedIndexChanged, AddressOf PeriodModeChanged
        ' The default range runs from the first day of the current month to today, e.g. on the
        ' 17th it covers the 1st through the 17th.
        startDate = CreateReportDateEdit(New Date(Date.Today.Year, Date.Today.Month, 1))
        endDate = CreateReportDateEdit(Date.Today)

        groupPage = BuildGroupPage()
        periodPage = BuildPeriodPage()
        resultPage = CreateResultPage("Nəticə · Qrupa görə satış", "Satış qaytarmaları çıxıldıqdan sonra xalis miqdar, dövriyyə və mənfəət")
        ' The page order here is the wizard order. The result page is last and is only reached
        ' through LoadResultAsync setting SelectedPage.
        ReportWizard.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {groupPage, periodPage, resultPage})
        AddHandler ReportWizard.NextClick, AddressOf WizardNextClick
    End Sub

    Private Function BuildGroupPage() As DevExpress.XtraWizard.WizardPage
        Dim page As DevExpress.XtraWizard.WizardPage = CreatePage("1/3 · Qrup seçimi", "Satış hesabatını bütün qruplar və ya yalnız seçdiyiniz qrup üçün hazırlayın.", False, True)
        Dim content As Panel = CreateContentRoot(48)
        Dim card As Panel = CreateCard(340)
        ' groupLookup and groupMode are docked Top, and with Top docking the control added last
        ' sits highest, so the additions run from the bottom of the card to the top.
        card.Controls.Add(groupLookup)
        card.Controls.Add(CreateHeading("Seçilmiş qrup", True))
        card.Controls.Add(groupMode)
        card.Controls.Add(CreateHeading("Hesabatın əhatəsi", False))
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    Private Function BuildPeriodPage() As DevExpress.XtraWizard.WizardPage
        Dim page As DevExpress.XtraWizard.WizardPage = CreatePage("2/3 · Dövrü seçin", "Standart olaraq cari ayın əvvəlindən bu günə qədər hesablanır.", True, True)
        Dim content As Panel = CreateContentRoot(48)
        Dim card As Panel = CreateCard(350)
        ' Two-column grid: a 30 px label row above a 44 px editor row, with start and end side by
        ' side.
        Dim dates As New TableLayoutPanel() With {.Dock = DockStyle.Top, .Height = 82, .ColumnCount = 2, .RowCount = 2}
        dates.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        dates.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        dates.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        dates.RowStyles.Add(New RowStyle(SizeType.Absolute, 44))
        dates.Controls.Add(CreateReportFieldLabel("Başlanğıc tarixi"), 0, 0)
        dates.Controls.Add(CreateReportFieldLabel("Son tarix"), 1, 0)
        dates.Controls.Add(startDate, 0, 1)
        dates.Controls.Add(endDate, 1, 1)
        card.Controls.Add(dates)
        card.Controls.Add(periodMode)
        card.Controls.Add(CreateHeading("Hansı dövr hesablansın?", False))
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    Private Sub GroupModeChanged(ByVal sender As Object, ByVal e As EventArgs)
        groupLookup.Enabled = IsSingleSelection()
    End Sub

    Private Sub PeriodModeChanged(ByVal sender As Object, ByVal e As EventArgs)
        ' EditValue holds the item value, so 0 here means range mode; both date editors are
        ' enabled only in that mode.
        Dim useRange As Boolean = Convert.ToInt32(periodMode.EditValue) = 0
        startDate.Enabled = useRange
        endDate.Enabled = useRange
    End Sub

    ''' <summary>
    ''' Used in single-group mode, where each result row is one product. The final Boolean is False
    ''' only for the row-number column.
    ''' </summary>
    Private Sub ConfigureProductColumns()
        ShowNumberColumn("Sira", "#", 0, 55, "n0", False)
        ShowTextColumn("Mehsul", "Məhsul", 1, 280)
        ShowTextColumn("Barkod", "Barkod", 2, 130)
        ShowNumberColumn("SatilanMiqdar", "Satılıb", 3, 105, "n3", True)
        ShowNumberColumn("QaytarilanMiqdar", "Qaytarılıb", 4, 105, "n3", True)
        ShowNumberColumn("XalisSatilanMiqdar", "Xalis miqdar", 5, 115, "n3", True)
        ShowNumberColumn("EndirimsizSatisMeblegi", "Endirimsiz satış", 6, 135, "n2", True)
        ShowNumberColumn("XalisSatisMeblegi", "Xalis satış", 7, 120, "n2", True)
        ShowNumberColumn("XalisMayaDeyeri", "Xalis maya", 8, 115, "n2", True)
        ShowNumberColumn("Menfeet", "Mənfəət", 9, 115, "n2", True)
    End Sub

    ''' <summary>
    ''' Used in all-groups mode, where each row is one group with its product count in MehsulSayi;
    ''' it has no barcode or undiscounted-sales column.
    ''' </summary>
    Private Sub ConfigureGroupColumns()
        ShowNumberColumn("Sira", "#", 0, 55, "n0", False)
        ShowTextColumn("Qrup", "Qrup", 1, 260)
        ShowNumberColumn("MehsulSayi", "Məhsul", 2, 95, "n0", True)
        ShowNumberColumn("SatilanMiqdar", "Satılıb", 3, 105, "n3", True)
        ShowNumberColumn("QaytarilanMiqdar", "Qaytarılıb", 4, 105, "n3", True)
        ShowNumberColumn("XalisSatilanMiqdar", "Xalis miqdar", 5, 115, "n3", True)
        ShowNumberColumn("XalisSatisMeblegi", "Xalis satış", 6, 120, "n2", True)
        ShowNumberColumn("XalisMayaDeyeri", "Xalis maya", 7, 115, "n2", True)
        ShowNumberColumn("Menfeet", "Mənfəət", 8, 115, "n2", True)
    End Sub

    Private Function IsSingleSelection() As Boolean
        Return Convert.ToInt32(groupMode.EditValue) = 1
    End Function

    ''' <summary>
    ''' Returns 0 for a missing table, no rows, a missing column, or a sum that comes back as
    ''' DBNull. For example, rows holding 2.5 and 1.5 give 4.
    ''' </summary>
    Private Shared Function SumColumn(ByVal table As DataTable, ByVal columnName As String) As Decimal
        If table Is Nothing OrElse table.Rows.Count = 0 OrElse Not table.Columns.Contains(columnName) Then Return 0D
        Dim value = table.Compute("SUM([" & columnName & "])", String.Empty)
        If value Is Nothing OrElse value Is DBNull.Value Then Return 0D
        Return Convert.ToDecimal(value)
    End Function

    ''' <summary>
    ''' The flag is set before the await, so another OnShown during the load does not start a second
    ''' one. LoadGroupsAsync catches its own exceptions, so this Async Sub does not throw them.
    ''' </summary>
    Protected Overrides Async Sub OnShown(ByVal e As EventArgs)
        MyBase.OnShown(e)
        If groupsLoaded Then Exit Sub
        groupsLoaded = True
        Await LoadGroupsAsync()
    End Sub

    Private Async Function LoadGroupsAsync() As Task
        Try
            SetBusy(True)
            ' The query runs on the thread pool. Execution resumes on the UI thread after the
            ' Await, so the lookup is updated from the UI thread.
            Dim data As DataTable = Await Task.Run(Function() MagazaHesabatDataService.QrupSecimleri())
            groupLookup.Properties.DataSource = data
            groupLookup.Properties.Columns.Clear()
            groupLookup.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Qrup", "Qrup", 300))
            groupLookup.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("MehsulSayi", "Məhsul", 90))
            groupLookup.Properties.PopupWidth = 470
            ' Preselects the first group so single-group mode has a value. With an empty table
            ' EditValue stays unset, and the check in WizardNextClick blocks single-group mode.
            If data.Rows.Count > 0 Then groupLookup.EditValue = data.Rows(0)("QrupId")
        Catch ex As Exception
            groupsLoaded = False
            ShowLoadError(ex)
        Finally
            SetBusy(False)
        End Try
    End Function

    Private Async Sub WizardNextClick(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs)
        If e.Page Is groupPage Then
            ' Setting e.Handled cancels the wizard's own page change. The group page blocks only
            ' when single-group mode has no group chosen; otherwise navigation proceeds normally.
            If IsSingleSelection() AndAlso (groupLookup.EditValue Is Nothing OrElse groupLookup.EditValue Is DBNull.Value) Then
                e.Handled = True
                DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Qrup seçin.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.Page Is periodPage AndAlso Convert.ToInt32(periodMode.EditValue) = 0 AndAlso startDate.DateTime.Date > endDate.DateTime.Date Then
            e.Handled = True
            DevExpress.XtraEditors.XtraMessageBox.Show(Me, "Başlanğıc tarixi son tarixdən böyük ola bilməz.", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf e.Page Is periodPage Then
            ' Default navigation is cancelled because LoadResultAsync switches pages itself, and
            ' only on success. On failure the user stays on the period page.
            e.Handled = True
            Await LoadResultAsync()
        End If
    End Sub

    Private Async Function LoadResultAsync() As Task
        Try
            SetBusy(True)
            Dim singleSelection As Boolean = IsSingleSelection()
            Dim useAllPeriod As Boolean = Convert.ToInt32(periodMode.EditValue) = 1
            ' In all-time mode both dates are today and useAllPeriod is passed alongside them.
            Dim begin As Date = If(useAllPeriod, Date.Today, startDate.DateTime.Date)
            Dim finish As Date = If(useAllPeriod, Date.Today, endDate.DateTime.Date)
            Dim groupId As Integer? = Nothing
            ' All control values are read into locals before Task.Run, so the background query
            ' never touches the controls.
            If singleSelection Then groupId = Convert.ToInt32(groupLookup.EditValue)
            Dim result As DataTable = Await Task.Run(Function() MagazaHesabatDataService.QrupSatisHesabati(begin, finish, useAllPeriod, groupId))

            ' The result is bound first, then the column set for the current scope is applied,
            ' then the layout is finished.
            BindResult(result)
            If singleSelection Then
                ConfigureProductColumns()
            Else
                ConfigureGroupColumns()
            End If
            FinishResultLayout()

            ' In single-group mode each row is one product, so the row count is used. In
            ' all-groups mode the per-group counts are added, e.g. groups of 12 and 8 products
            ' give 20.
            Dim totalProducts As Decimal = If(singleSelection, New Decimal(result.Rows.Count), SumColumn(result, "MehsulSayi"))
            Dim totalSold As Decimal = SumColumn(result, "SatilanMiqdar")
            Dim totalReturned As Decimal = SumColumn(result, "QaytarilanMiqdar")
            Dim netQuantity As Decimal = SumColumn(result, "XalisSatilanMiqdar")
            Dim netSale As Decimal = SumColumn(result, "XalisSatisMeblegi")
            Dim netCost As Decimal = SumColumn(result, "XalisMayaDeyeri")
            Dim profit As Decimal = SumColumn(result, "Menfeet")
            ' groupLookup.Text is the display text of the chosen group.
            Dim groupName As String = If(singleSelection, groupLookup.Text, "Bütün qruplar")
            Dim periodText As String = If(useAllPeriod, "Bütün dövr", begin.ToString("dd.MM.yyyy") & " — " & finish.ToString("dd.MM.yyyy"))

            ' One-line summary with the product count as n0, the net quantity as n3 and the
            ' amounts as n2, all in the current culture.
            ResultSummaryLabel.Text = String.Format("{0}  •  {1}  •  {2:n0} məhsul  •  Xalis miqdar: {3:n3}  •  Xalis satış: {4:n2} AZN  •  Mənfəət: {5:n2} AZN", groupName, periodText, totalProducts, netQuantity, netSale, profit)
            ' Four caption/value pairs; two of them combine two totals, e.g. 10 sold and 2
            ' returned show as both n3 values joined by a slash.
            ConfigureResultPresentation(singleSelection, groupName, New KeyValuePair(Of String, String)() {
                New KeyValuePair(Of String, String)("Satılıb / qaytarılıb", totalSold.ToString("n3") & " / " & totalReturned.ToString("n3")),
                New KeyValuePair(Of String, String)("Xalis miqdar", netQuantity.ToString("n3")),
                New KeyValuePair(Of String, String)("Xalis satış", netSale.ToString("n2") & " AZN"),
                New KeyValuePair(Of String, String)("Maya / mənfəət", netCost.ToString("n2") & " / " & profit.ToString("n2") & " AZN")})
            ' The page changes only after everything above succeeds; an exception skips it and
            ' shows the error instead.
            ReportWizard.SelectedPage = resultPage
        Catch ex As Exception
            ShowLoadError(ex)
        Finally
            ' Runs after both success and failure, so the busy state is always cleared.
            SetBusy(False)
        End Try
    End Function
End Class
