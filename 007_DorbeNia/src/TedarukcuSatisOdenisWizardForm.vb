Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports WizardPage = DevExpress.XtraWizard.WizardPage

''' <summary>
''' Runs a four-page report wizard: supplier scope, period, account filter, then a result grid of
''' amounts owed per supplier. The supplier list loads once, off the UI thread, the first time the
''' form is shown. WizardNextClick checks each page as the user leaves it. On the account page it
''' stops the wizard's own navigation and calls LoadResultAsync, which reads every choice from the
''' shared controls, runs the report query on a worker thread, lays out the grid and totals, and
''' only then moves to the result page.
''' </summary>
Public Class TedarukcuSatisOdenisWizardForm
    Inherits ModernReportWizardFormBase

    ''' <summary>
    ''' Kept as fields so WizardNextClick can tell which page is being left by comparing references.
    ''' </summary>
    Private ReadOnly supplierPage As WizardPage
    Private ReadOnly periodPage As WizardPage
    Private ReadOnly accountPage As WizardPage
    Private ReadOnly resultPage As WizardPage

    ''' <summary>
    ''' Each radio group's item values are 0 and 1, and the code reads EditValue (the item value),
    ''' not the visual index.
    ''' </summary>
    Private ReadOnly supplierMode As RadioGroup
    Private ReadOnly supplierLookup As LookUpEdit
    Private ReadOnly periodMode As RadioGroup
    Private ReadOnly startDate As DateEdit
    Private ReadOnly endDate As DateEdit
    Private ReadOnly accountMode As RadioGroup
    ''' <summary>
    ''' Set before the first await, so a second OnShown during loading does not start another load.
    ''' It is cleared on failure, so the next show tries again.
    ''' </summary>
    Private suppliersLoaded As Boolean

    Public Sub New()
        MyBase.New("Tədarükçü satış ödənişi")

        supplierMode = New RadioGroup With {.Dock = DockStyle.Top, .Height = 100}
        supplierMode.Properties.Columns = 2
        supplierMode.Properties.Items.Add(New RadioGroupItem(0, "Bütün tədarükçülər"))
        supplierMode.Properties.Items.Add(New RadioGroupItem(1, "Seçilmiş tədarükçü"))
        supplierMode.SelectedIndex = 0
        StyleRadioGroup(supplierMode)

        ' Starts disabled to match supplierMode's initial value 0. SupplierModeChanged is the only
        ' code that enables it.
        supplierLookup = New LookUpEdit With {.Dock = DockStyle.Top, .Height = 38, .Enabled = False}
        supplierLookup.Properties.NullText = "Tədarükçü seçin..."
        supplierLookup.Properties.SearchMode = SearchMode.AutoFilter
        supplierLookup.Properties.TextEditStyle = TextEditStyles.Standard
        supplierLookup.Properties.DisplayMember = "Tedarukcu"
        supplierLookup.Properties.ValueMember = "TedarukcuId"
        StyleLookup(supplierLookup)
        AddHandler supplierMode.SelectedIndexChanged, AddressOf SupplierModeChanged

        periodMode = New RadioGroup With {.Dock = DockStyle.Top, .Height = 90}
        periodMode.Properties.Columns = 2
        periodMode.Properties.Items.Add(New RadioGroupItem(0, "Tarix aralığı"))
        periodMode.Properties.Items.Add(New RadioGroupItem(1, "Bütün dövr"))
        periodMode.SelectedIndex = 0
        StyleRadioGroup(periodMode)
        AddHandler periodMode.SelectedIndexChanged, AddressOf PeriodModeChanged
        ' The default range runs from the first of the current month to today; on the 17th of a
        ' month, it covers days 1 to 17.
        startDate = CreateReportDateEdit(New Date(Date.Today.Year, Date.Today.Month, 1))
        endDate = CreateReportDateEdit(Date.Today)

        accountMode = New RadioGroup With {.Dock = DockStyle.Top, .Height = 126}
        accountMode.Properties.Columns = 1
        accountMode.Properties.Items.Add(New RadioGroupItem(0, "Bütün hesablar"))
        accountMode.Properties.Items.Add(New RadioGroupItem(1, "Yalnız ödəniləcək məbləği olanlar"))
        accountMode.SelectedIndex = 0
        StyleRadioGroup(accountMode)

        ' The pages must be built after the controls above exist, because the Build methods place
        ' those same instances onto the cards.
        supplierPage = BuildSupplierPage()
        periodPage = BuildPeriodPage()
        accountPage = BuildAccountPage()
        resultPage = CreateResultPage("Nəticə · Satışa görə ödəniş", "Satış qaytarması çıxıldıqdan sonra xalis maya dəyərinə görə hesab")
        ReportWizard.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {supplierPage, periodPage, accountPage, resultPage})
        AddHandler ReportWizard.NextClick, AddressOf WizardNextClick
    End Sub

    Private Function BuildSupplierPage() As WizardPage
        Dim page = CreatePage("1/4 · Tədarükçü seçimi", "Hesabat bütün tədarükçülər və ya yalnız seçdiyiniz firma üçün hesablana bilər.", False, True)
        Dim content = CreateContentRoot(48)
        Dim card = CreateCard(330)
        ' The controls are added bottom-up because WinForms docks the last-added top-docked
        ' control first. The scope heading ends up at the top, and the lookup at the bottom.
        card.Controls.Add(supplierLookup)
        card.Controls.Add(CreateHeading("Seçilmiş tədarükçü", True))
        card.Controls.Add(supplierMode)
        card.Controls.Add(CreateHeading("Hesabatın əhatəsi", False))
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    Private Function BuildPeriodPage() As WizardPage
        Dim page = CreatePage("2/4 · Dövrü seçin", "Standart olaraq cari ayın əvvəlindən bu günə qədər hesablanır.", True, True)
        Dim content = CreateContentRoot(48)
        Dim card = CreateCard(350)
        Dim grid As New TableLayoutPanel With {
            .Dock = DockStyle.Top,
            .Height = 82,
            .ColumnCount = 2,
            .RowCount = 2
        }
        ' Two equal columns put the start and end dates side by side. The 30 px label row and 44
        ' px editor row fit within the grid's 82 px height.
        grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        grid.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 50))
        grid.RowStyles.Add(New RowStyle(SizeType.Absolute, 30))
        grid.RowStyles.Add(New RowStyle(SizeType.Absolute, 44))
        grid.Controls.Add(CreateReportFieldLabel("Başlanğıc tarixi"), 0, 0)
        grid.Controls.Add(CreateReportFieldLabel("Son tarix"), 1, 0)
        grid.Controls.Add(startDate, 0, 1)
        grid.Controls.Add(endDate, 1, 1)
        card.Controls.Add(grid)
        card.Controls.Add(periodMode)
        card.Controls.Add(CreateHeading("Hansı dövr hesablansın?", False))
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    Private Function BuildAccountPage() As WizardPage
        Dim page = CreatePage("3/4 · Hesabları süzün", "Nəticədə bütün hesabları və ya yalnız ödəniş qalan tədarükçüləri göstərin.", True, True)
        Dim content = CreateContentRoot(48)
        Dim card = CreateCard(270)
        card.Controls.Add(accountMode)
        card.Controls.Add(CreateHeading("Hansı hesablar göstərilsin?", False))
        content.Controls.Add(card)
        page.Controls.Add(content)
        Return page
    End Function

    Private Sub SupplierModeChanged(sender As Object, e As EventArgs)
        ' The lookup is enabled only for value 1, the single-supplier choice; any other value
        ' disables it.
        supplierLookup.Enabled = Convert.ToInt32(supplierMode.EditValue) = 1
    End Sub

    Private Sub PeriodModeChanged(sender As Object, e As EventArgs)
        ' The dates are editable only in range mode (0). In whole-period mode their values are
        ' kept but not used for the query.
        Dim datesEnabled As Boolean = Convert.ToInt32(periodMode.EditValue) = 0
        startDate.Enabled = datesEnabled
        endDate.Enabled = datesEnabled
    End Sub

    ''' <summary>
    ''' Returns 0 for a missing table, no rows, an absent column, or a sum that comes back DBNull
    ''' because every value is null. The column name is bracketed so names with special characters
    ''' still parse in the expression.
    ''' </summary>
    Private Shared Function SumColumn(table As DataTable, columnName As String) As Decimal
        If table Is Nothing OrElse table.Rows.Count = 0 OrElse Not table.Columns.Contains(columnName) Then Return 0D
        Dim value = table.Compute("SUM([" & columnName & "])", String.Empty)
        Return If(value Is Nothing OrElse value Is DBNull.Value, 0D, Convert.ToDecimal(value))
    End Function

    ''' <summary>
    ''' The flag check makes the supplier load happen once per successful load, even if OnShown runs
    ''' again.
    ''' </summary>
    Protected Overrides Async Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        If Not suppliersLoaded Then
            suppliersLoaded = True
            Await LoadSuppliersAsync()
        End If
    End Sub

    Private Async Function LoadSuppliersAsync() As Task
        Try
            SetBusy(True)
            ' The query runs on a worker thread. The continuation resumes on the UI thread before
            ' the lookup is touched.
            Dim table = Await Task.Run(Function() MagazaHesabatDataService.OdenisTedarukcuSecimleri())
            supplierLookup.Properties.DataSource = table
            supplierLookup.Properties.Columns.Clear()
            supplierLookup.Properties.Columns.Add(New DevExpress.XtraEditors.Controls.LookUpColumnInfo("Tedarukcu", "Tədarükçü", 360))
            supplierLookup.Properties.PopupWidth = 430
            ' Preselecting the first supplier means that switching to single-supplier mode already
            ' passes the empty-selection check in WizardNextClick.
            If table.Rows.Count > 0 Then supplierLookup.EditValue = table.Rows(0)("TedarukcuId")
        Catch ex As Exception
            ' Clearing the flag lets a later OnShown retry the load after an error.
            suppliersLoaded = False
            ShowLoadError(ex)
        Finally
            SetBusy(False)
        End Try
    End Function

    ''' <summary>
    ''' Setting e.Handled to True keeps the wizard on the current page. It must be set before any
    ''' await, because the wizard reads it when this handler returns control.
    ''' </summary>
    Private Async Sub WizardNextClick(sender As Object, e As DevExpress.XtraWizard.WizardCommandButtonClickEventArgs)
        If e.Page Is supplierPage Then
            If Convert.ToInt32(supplierMode.EditValue) = 1 AndAlso (supplierLookup.EditValue Is Nothing OrElse supplierLookup.EditValue Is DBNull.Value) Then
                e.Handled = True
                XtraMessageBox.Show(Me, "Tədarükçünü seçin.", "Satış ödənişi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.Page Is periodPage Then
            ' Only the date parts are compared, so equal start and end days are accepted as a
            ' one-day range.
            If Convert.ToInt32(periodMode.EditValue) = 0 AndAlso startDate.DateTime.Date > endDate.DateTime.Date Then
                e.Handled = True
                XtraMessageBox.Show(Me, "Başlanğıc tarixi son tarixdən böyük ola bilməz.", "Satış ödənişi", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        ElseIf e.Page Is accountPage Then
            ' Normal navigation is cancelled here. LoadResultAsync moves to the result page
            ' itself, and only on success.
            e.Handled = True
            Await LoadResultAsync()
        End If
    End Sub

    Private Async Function LoadResultAsync() As Task
        Try
            SetBusy(True)
            Dim wholePeriod As Boolean = Convert.ToInt32(periodMode.EditValue) = 1
            Dim supplierId As Integer = 0
            ' supplierId stays 0 for all suppliers. The same value later decides the summary title
            ' and the argument passed to ConfigureResultPresentation.
            If Convert.ToInt32(supplierMode.EditValue) = 1 Then supplierId = Convert.ToInt32(supplierLookup.EditValue)
            Dim onlyWithAmount As Boolean = Convert.ToInt32(accountMode.EditValue) = 1
            ' In whole-period mode the chosen range is not sent. Both bounds become today's date,
            ' and wholePeriod tells the service which mode applies.
            Dim reportStart = If(wholePeriod, Date.Today, startDate.DateTime.Date)
            Dim reportEnd = If(wholePeriod, Date.Today, endDate.DateTime.Date)
            Dim result = Await Task.Run(Function() MagazaHesabatDataService.TedarukcuSatisOdenisHesabati(reportStart, reportEnd, wholePeriod, supplierId, onlyWithAmount))
            BindResult(result)
            ' The order numbers 0 to 11 fix the grid column sequence. The last argument on each
            ' numeric column appears to decide whether that column is totalled, since it is False
            ' only for the row-number column.
            ShowNumberColumn("Sira", "#", 0, 55, "n0", False)
            ShowTextColumn("Tedarukcu", "Tədarükçü", 1, 220)
            ShowNumberColumn("AlinanMal", "Alınan mal", 2, 125, "n2", True)
            ShowNumberColumn("SatilanMalMayaDeyeri", "Satış maya", 3, 125, "n2", True)
            ShowNumberColumn("SatisQaytarmaMayaDeyeri", "Qaytarma maya", 4, 130, "n2", True)
            ShowNumberColumn("XalisSatilanMalMayaDeyeri", "Xalis satış maya", 5, 140, "n2", True)
            ShowNumberColumn("QalanMalDeyeri", "Depoda qalan", 6, 125, "n2", True)
            ShowNumberColumn("OdenilenMebleg", "Ödənilib", 7, 115, "n2", True)
            ShowNumberColumn("OdenilecekMebleg", "Ödəniləcək", 8, 125, "n2", True)
            ShowDateColumn("SonOdenisTarixi", "Son ödəniş", 9, 110)
            ShowTextColumn("Status", "Vəziyyət", 10, 110)
            ShowTextColumn("HesabIzahi", "Hesabın izahı", 11, 430)
            FinishResultLayout()

            ' The totals are summed from the returned rows only. When onlyWithAmount is set, they
            ' therefore cover just the suppliers still owed money.
            Dim salesTotal As Decimal = SumColumn(result, "XalisSatilanMalMayaDeyeri")
            Dim paidTotal As Decimal = SumColumn(result, "OdenilenMebleg")
            Dim dueTotal As Decimal = SumColumn(result, "OdenilecekMebleg")
            ' supplierLookup.Text supplies the displayed supplier name rather than its id.
            Dim supplierTitle As String = If(supplierId > 0, supplierLookup.Text, "Bütün tədarükçülər")
            ' A range is shown as two dd.MM.yyyy dates joined by a dash; the whole period is shown
            ' as its label.
            Dim periodDetail As String = If(wholePeriod, "Bütün dövr", reportStart.ToString("dd.MM.yyyy") & " — " & reportEnd.ToString("dd.MM.yyyy"))
            ResultSummaryLabel.Text = $"{supplierTitle}  •  {periodDetail}  •  {result.Rows.Count:n0} tədarükçü  •  Xalis satış maya: {salesTotal:n2} AZN  •  Ödənilib: {paidTotal:n2} AZN  •  Ödəniləcək: {dueTotal:n2} AZN"
            ConfigureResultPresentation(supplierId > 0, supplierTitle, New KeyValuePair(Of String, String)() {
                New KeyValuePair(Of String, String)("Dövr", periodDetail),
                New KeyValuePair(Of String, String)("Xalis satış maya", salesTotal.ToString("n2") & " AZN"),
                New KeyValuePair(Of String, String)("Ödənilib", paidTotal.ToString("n2") & " AZN"),
                New KeyValuePair(Of String, String)("Ödəniləcək", dueTotal.ToString("n2") & " AZN")})
            ' This is reached only after the query and layout succeed. Any exception skips it,
            ' leaving the user on the account page with the error shown.
            ReportWizard.SelectedPage = resultPage
        Catch ex As Exception
            ShowLoadError(ex)
        Finally
            ' The busy state is cleared on both the success and the error paths.
            SetBusy(False)
        End Try
    End Function
End Class
