Imports System.Data
Imports System.Drawing
Imports DevExpress.XtraGrid.Views.Grid

Public Class TedarukcuAlimSatisReportForm
    Inherits ModernReportGridForm

    ''' <summary>
    ''' Filled by LoadReportData and read later by the action-link handlers, which swap the grid
    ''' between this table and the difference table without reloading.
    ''' </summary>
    Private currentMainTable As DataTable
    ''' <summary>
    ''' Null or empty means no card/invoice differences, and ShowDifferenceGrid then falls back to
    ''' the main grid.
    ''' </summary>
    Private currentDifferenceTable As DataTable
    ''' <summary>
    ''' Holds the period line of the last load (result.StatusText, not the insight text), so the
    ''' difference view can restore it when it has nothing to show.
    ''' </summary>
    Private currentStatusText As String = String.Empty

    Public Sub New()
        MyBase.New("Tədarükçü Satışa Görə Ödəniş Hesabatı", "Satılan malların maya dəyərinə görə tədarükçüyə ödənəcək məbləğ", False)
    End Sub

    Protected Overrides Function GetInitialRange() As ReportDateRange
        Return ReportPeriodHelper.ThisMonth(Date.Today)
    End Function

    Protected Overrides Function LoadReportData(ByVal range As ReportDateRange) As ModernReportResult
        ' Totals and counts are taken from the table as the service returns it; the explanation
        ' and status columns are added only afterwards by EnrichMainRows.
        Dim table As DataTable = TedarukcuAlimSatisReportService.LoadReport(range, 0)
        Dim differenceTable As DataTable = TedarukcuAlimSatisReportService.LoadDifferenceDetails(range)
        Dim summary As TedarukcuAlimSatisReportService.Summary = TedarukcuAlimSatisReportService.BuildSummary(table, range, differenceTable)
        ' Fills the extra text and status columns on every row, after the summary has already been
        ' built.
        EnrichMainRows(table)
        currentMainTable = table
        currentDifferenceTable = differenceTable
        Dim statusText As String = summary.StatusText
        ' Uses the summary's count rather than the difference table's row count; with 4
        ' differences the insight ends with the 4-difference warning instead of the no-difference
        ' note.
        If summary.DifferenceDetailCount > 0 Then
            statusText &= $" Kart-qaimə yoxlamasında {summary.DifferenceDetailCount:n0} fərq tapıldı; detala baxmadan ödəniş qərarı verməyin."
        Else
            statusText &= " Məhsul kartındakı tədarükçü ilə alış qaiməsindəki firma arasında əlavə fərq görünmür."
        End If

        Dim result As New ModernReportResult With {
            .Table = table,
            .StatusText = $"{ReportPeriodHelper.BuildReportRangeText(range)} üzrə tədarükçü satış ödənişi. Bu hesabat cari borcu deyil; satılan malların maya dəyərinə görə tədarükçüyə nə qədər ödənəcəyini göstərir.",
            .InsightText = statusText,
            .InsightKind = ResolveInsightKind(summary)
        }
        ' Kept so "Kart-qaimə fərqləri" can fall back to the main grid with this same text when
        ' there are no differences.
        currentStatusText = result.StatusText
        ' The metric cards follow the order they are added here.
        result.Metrics.Add(New ReportMetric("Tədarükçü sayı", summary.SupplierCount.ToString("n0"), Color.FromArgb(69, 90, 100)))
        result.Metrics.Add(New ReportMetric("Firmadan aldığımız mal", Money(summary.AlinanMalTotal), Color.FromArgb(0, 150, 136)))
        result.Metrics.Add(New ReportMetric("Satılan malın maya dəyəri", Money(summary.SatilanMalMayaDeyeriTotal), Color.FromArgb(63, 81, 181)))
        result.Metrics.Add(New ReportMetric("Depoda qalan mal", Money(summary.QalanMalDeyeriTotal), Color.FromArgb(30, 136, 229)))
        result.Metrics.Add(New ReportMetric("Satışa görə ödəməliyik", Money(summary.OdenilecekMeblegTotal), Color.FromArgb(245, 124, 0)))
        result.Metrics.Add(New ReportMetric("Tədarükçüyə ödəmişik", Money(summary.OdenilenMeblegTotal), Color.FromArgb(46, 125, 50)))
        Return result
    End Function

    ''' <summary>
    ''' The view and table arguments are not used; ConfigureMainGrid works on the form's View and
    ''' whatever columns it currently has.
    ''' </summary>
    Protected Overrides Sub ConfigureResultGrid(ByVal view As GridView, ByVal table As DataTable)
        ConfigureMainGrid()
    End Sub

    Protected Overrides Sub ConfigureResultActions(ByVal result As ModernReportResult)
        ' Each link rebuilds the grid from the stored tables, so switching views never reloads
        ' data; "Əsas" and "Hamısı" do the same thing.
        SetActionLinks(New ReportActionLink() {
            New ReportActionLink("Əsas", Sub() ShowMainGrid(result.StatusText)),
            New ReportActionLink("Ödəməliyik", Sub()
                                                    ' ShowMainGrid clears any earlier filter first, so
                                                    ' the filter below replaces the previous one rather
                                                    ' than being added to it.
                                                    ShowMainGrid("Satılan malların maya dəyərinə görə hələ ödəməli olduğumuz tədarükçülər göstərilir.")
                                                    ' Rows with a payable of exactly zero match neither
                                                    ' this filter nor the overpaid one and show only in
                                                    ' the unfiltered views.
                                                    ApplyGridFilter("[OdenilecekMebleg] > 0", "Satılan malların maya dəyərinə görə hələ ödəməli olduğumuz tədarükçülər göstərilir.")
                                                End Sub),
            New ReportActionLink("Artıq ödəmişik", Sub()
                                                        ShowMainGrid("Bu dövrdə tədarükçüyə ödədiyimiz məbləğ satılan malların maya dəyərindən çox olan sətirlər göstərilir.")
                                                        ApplyGridFilter("[OdenilecekMebleg] < 0", "Bu dövrdə tədarükçüyə ödədiyimiz məbləğ satılan malların maya dəyərindən çox olan sətirlər göstərilir.")
                                                    End Sub),
            New ReportActionLink("Kart-qaimə fərqləri", Sub() ShowDifferenceGrid()),
            New ReportActionLink("Hamısı", Sub() ShowMainGrid(result.StatusText))
        })
    End Sub

    Private Sub ShowMainGrid(ByVal statusText As String)
        ResetGridForDataSwitch()
        Grid.DataSource = currentMainTable
        View.PopulateColumns()
        ConfigureMainGrid()
        ClearGridFilter(statusText)
    End Sub

    Private Sub ShowDifferenceGrid()
        ' A null table and a table with no rows are handled the same way: the main grid is shown
        ' with a message instead of an empty grid.
        If currentDifferenceTable Is Nothing OrElse currentDifferenceTable.Rows.Count = 0 Then
            ShowMainGrid(currentStatusText)
            ApplyGridFilter(String.Empty, "Məhsul kartındakı tədarükçü ilə alış qaiməsindəki firma arasında fərq tapılmadı.")
            Return
        End If

        ' Columns, sort and grouping belong to the previous data source, so they are cleared
        ' before the difference table is bound and its own columns are generated.
        ResetGridForDataSwitch()
        Grid.DataSource = currentDifferenceTable
        View.PopulateColumns()
        ConfigureDifferenceGrid()
        ApplyGridFilter(String.Empty, "Məhsul kartındakı tədarükçü ilə alış qaiməsindəki firma fərqli olan detallar göstərilir.")
    End Sub

    ''' <summary>
    ''' Removes filter, sort, grouping and columns before a data source change; PopulateColumns then
    ''' builds columns for the newly bound table.
    ''' </summary>
    Private Sub ResetGridForDataSwitch()
        View.ActiveFilter.Clear()
        View.ActiveFilterString = String.Empty
        View.ClearSorting()
        View.ClearGrouping()
        View.Columns.Clear()
        View.OptionsView.ColumnAutoWidth = False
    End Sub

    Private Sub ConfigureMainGrid()
        ' Every column starts hidden, so a column added to the table later is not shown unless it
        ' is set up below.
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In View.Columns
            column.Visible = False
        Next

        View.OptionsView.ColumnAutoWidth = False
        View.OptionsView.ShowFooter = True
        ' Arguments are field name, caption, visible position, width and, for numbers, a .NET
        ' format string.
        ConfigureNumberColumn("Sira", "#", 0, 54, "n0")
        ConfigureTextColumn("Tedarukcu", "Tədarükçü", 1, 240)
        ConfigureMoneyColumn("AlinanMal", "Firmadan aldığımız mal", 2, 165, True)
        ConfigureMoneyColumn("SatilanMalMayaDeyeri", "Satılan malın maya dəyəri", 3, 180, True)
        ConfigureMoneyColumn("QalanMalDeyeri", "Depoda qalan mal", 4, 145, True)
        ConfigureMoneyColumn("OdenilenMebleg", "Tədarükçüyə ödəmişik", 5, 160, True)
        ConfigureMoneyColumn("OdenilecekMebleg", "Satışa görə ödəməliyik", 6, 170, True)
        ConfigureTextColumn("HesabIzah", "Sadə izah", 7, 650)
        ' These columns remain in the data table for the row status and detail text but are kept
        ' out of the grid.
        HideColumn("idtedaukcu")
        HideColumn("SonOdenis")
        HideColumn("SonOdenisTarixi")
        HideColumn("ReportStatus")
        HideColumn("ReportRowKind")
        HideColumn("DetailText")
    End Sub

    Private Sub ConfigureDifferenceGrid()
        For Each column As DevExpress.XtraGrid.Columns.GridColumn In View.Columns
            column.Visible = False
        Next

        View.OptionsView.ColumnAutoWidth = False
        View.OptionsView.ShowFooter = True
        ConfigureTextColumn("MehsulAdi", "Məhsul", 0, 260)
        ConfigureTextColumn("Barkod", "Barkod", 1, 130)
        ConfigureTextColumn("QaimeCari", "Alış qaiməsindəki firma", 2, 210)
        ConfigureTextColumn("KartTedarukcu", "Məhsul kartındakı tədarükçü", 3, 230)
        ConfigureNumberColumn("CariSayi", "Neçə firmadan alınıb", 4, 135, "n0")
        ConfigureNumberColumn("QaimeSayi", "Qaimə sayı", 5, 95, "n0")
        ConfigureTextColumn("TarixAraligi", "Tarix", 6, 130)
        ' Quantities use three decimals ("n3"), unlike the money columns.
        ConfigureNumberColumn("Miqdar", "Miqdar", 7, 100, "n3")
        ConfigureMoneyColumn("Deyer", "Alış dəyəri", 8, 120, True)
        ConfigureTextColumn("FerqTipi", "Fərqin növü", 9, 170)
        ConfigureTextColumn("Sebeb", "Sadə izah", 10, 520)
        ' The product id is kept in the table but not shown.
        HideColumn("idmal")
    End Sub

    ''' <summary>
    ''' EnsureColumn lets this run on a table that lacks the extra columns; existing columns are
    ''' reused and overwritten row by row.
    ''' </summary>
    Private Shared Sub EnrichMainRows(ByVal table As DataTable)
        EnsureColumn(table, "ReportStatus", GetType(String))
        EnsureColumn(table, "ReportRowKind", GetType(String))
        EnsureColumn(table, "HesabIzah", GetType(String))
        EnsureColumn(table, "DetailText", GetType(String))

        For Each row As DataRow In table.Rows
            ' The sign of the payable picks the status: 1200 gives Odenilecek/Warning, -300 gives
            ' ArtiqOdenis/Info, and 0 or a null value (read as 0) gives Bagli/Good.
            Dim balance As Decimal = ReadDecimal(row, "OdenilecekMebleg")
            row("HesabIzah") = BuildPlainPaymentExplanation(row)
            row("DetailText") = BuildDetailedPaymentExplanation(row)

            If balance > 0D Then
                row("ReportStatus") = "Odenilecek"
                row("ReportRowKind") = "Warning"
            ElseIf balance < 0D Then
                row("ReportStatus") = "ArtiqOdenis"
                row("ReportRowKind") = "Info"
            Else
                row("ReportStatus") = "Bagli"
                row("ReportRowKind") = "Good"
            End If
        Next
    End Sub

    ''' <summary>
    ''' The payable is read from the row, not computed here, so the printed "sold - paid = payable"
    ''' line repeats the service's figures; sold 5,000 and paid 3,800 print as 1,200 only if the row
    ''' holds 1,200.
    ''' </summary>
    Private Shared Function BuildPaymentExplanation(ByVal row As DataRow) As String
        Dim sold As Decimal = ReadDecimal(row, "SatilanMalMayaDeyeri")
        Dim paid As Decimal = ReadDecimal(row, "OdenilenMebleg")
        Dim payable As Decimal = ReadDecimal(row, "OdenilecekMebleg")
        Dim stock As Decimal = ReadDecimal(row, "QalanMalDeyeri")
        Dim statusText As String
        If payable > 0D Then
            statusText = $"hələ {Money(payable)} ödəməliyik"
        ElseIf payable < 0D Then
            ' Math.Abs keeps the overpayment positive in the text, because the sentence already
            ' says it was overpaid.
            statusText = $"{Money(Math.Abs(payable))} artıq ödəmişik"
        Else
            statusText = "bu dövr üzrə ödəniş balansı bağlıdır"
        End If

        Return $"Hesab: satılan malın maya dəyəri {Money(sold)} - tədarükçüyə etdiyimiz ödəniş {Money(paid)} = {Money(payable)}; nəticə: {statusText}. Depoda qalan mal {Money(stock)} məlumat üçündür, satışa görə ödəniləcək məbləğə əlavə edilmir."
    End Function

    Private Shared Function BuildPlainPaymentExplanation(ByVal row As DataRow) As String
        ' A missing, null or blank supplier name is replaced by the generic phrase so the sentence
        ' still reads correctly.
        Dim supplier As String = ReadText(row, "Tedarukcu", "Bu tədarükçü")
        Dim purchased As Decimal = ReadDecimal(row, "AlinanMal")
        Dim sold As Decimal = ReadDecimal(row, "SatilanMalMayaDeyeri")
        Dim stock As Decimal = ReadDecimal(row, "QalanMalDeyeri")
        Dim paid As Decimal = ReadDecimal(row, "OdenilenMebleg")
        Dim payable As Decimal = ReadDecimal(row, "OdenilecekMebleg")
        Dim resultText As String
        If payable > 0D Then
            resultText = $"satılan mallara görə biz bu tədarükçüyə hələ {Money(payable)} ödəməliyik"
        ElseIf payable < 0D Then
            resultText = $"bu hesaba görə tədarükçüyə {Money(Math.Abs(payable))} artıq ödəmişik"
        Else
            resultText = "bu dövr üzrə satışa görə ödəniş hesabı bağlanıb"
        End If

        ' Stock value is mentioned only for information and is never added to the payable, which
        ' is why it appears in the text and not in the equation.
        Return $"{supplier} üzrə bu dövrdə firmadan {Money(purchased)} dəyərində mal alınıb. Bu mallardan satılan hissənin maya dəyəri {Money(sold)} kimi görünür. Depoda qalan hissə {Money(stock)}-dir və hələ satılmadığı üçün ödəniləcək məbləğ hesabına əlavə edilmir. Bu dövrdə tədarükçüyə {Money(paid)} ödəmişik; nəticədə {resultText}."
    End Function

    ''' <summary>
    ''' Builds the multi-line text stored in DetailText, with the same figures as the one-line
    ''' HesabIzah text plus the step-by-step equation and the verdict.
    ''' </summary>
    Private Shared Function BuildDetailedPaymentExplanation(ByVal row As DataRow) As String
        Dim supplier As String = ReadText(row, "Tedarukcu", "Bu tədarükçü")
        Dim purchased As Decimal = ReadDecimal(row, "AlinanMal")
        Dim sold As Decimal = ReadDecimal(row, "SatilanMalMayaDeyeri")
        Dim stock As Decimal = ReadDecimal(row, "QalanMalDeyeri")
        Dim paid As Decimal = ReadDecimal(row, "OdenilenMebleg")
        Dim payable As Decimal = ReadDecimal(row, "OdenilecekMebleg")
        Dim resultText As String
        If payable > 0D Then
            resultText = $"Nəticə: satılan malların maya dəyərinə görə {supplier} tərəfə hələ {Money(payable)} ödənilməlidir."
        ElseIf payable < 0D Then
            resultText = $"Nəticə: bu hesaba görə {supplier} tərəfə {Money(Math.Abs(payable))} artıq ödəniş görünür. Bu, cari borc kimi yox, bu hesabatın satışa görə ödəniş fərqi kimi oxunmalıdır."
        Else
            resultText = $"Nəticə: {supplier} üzrə satılan mallara görə ödəniş hesabı bağlı görünür."
        End If

        ' Lines are joined with Environment.NewLine, so the text breaks into separate lines
        ' wherever it is displayed as multi-line text.
        Return $"{supplier} üçün sadə izah:" &
               Environment.NewLine &
               "Bu hesabat cari borc hesabatı deyil. Burada məhsul kartındakı tədarükçüyə görə satılan malların maya dəyəri ilə bizim etdiyimiz ödəniş müqayisə olunur." &
               Environment.NewLine &
               $"Firmadan aldığımız ümumi mal {Money(purchased)}-dir. Bunun {Money(sold)} hissəsi satılmış malların maya dəyərinə düşür. Depoda qalan mal {Money(stock)}-dir və hələ satılmadığı üçün ödəniləcək məbləğə əlavə edilmir." &
               Environment.NewLine &
               $"Hesab belədir: satılan malın maya dəyəri {Money(sold)} - tədarükçüyə etdiyimiz ödəniş {Money(paid)} = {Money(payable)}." &
               Environment.NewLine &
               resultText
    End Function

    Private Shared Function ReadText(ByVal row As DataRow, ByVal columnName As String, ByVal fallback As String) As String
        ' A row without the column is treated like a null value, so callers get the fallback
        ' instead of an exception.
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return fallback
        End If

        ' Trimmed before the blank check, so a value made only of spaces also returns the
        ' fallback.
        Dim value As String = Convert.ToString(row(columnName)).Trim()
        If String.IsNullOrWhiteSpace(value) Then
            Return fallback
        End If
        Return value
    End Function

    Private Shared Sub EnsureColumn(ByVal table As DataTable, ByVal columnName As String, ByVal columnType As Type)
        ' Adds the column only when it is absent, so calling this again on the same table changes
        ' nothing.
        If table IsNot Nothing AndAlso Not table.Columns.Contains(columnName) Then
            table.Columns.Add(columnName, columnType)
        End If
    End Sub

    Private Shared Function ReadDecimal(ByVal row As DataRow, ByVal columnName As String) As Decimal
        ' A missing column or DBNull counts as 0, which puts such rows in the balanced (Bagli)
        ' group.
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return 0D
        End If
        ' A non-null value is converted with Convert.ToDecimal, so stored integers and doubles are
        ' accepted too.
        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' The order of checks matters: with no suppliers the result is Info even when there are
    ''' differences, and any difference gives Warning whatever the balance is.
    ''' </summary>
    Private Shared Function ResolveInsightKind(ByVal summary As TedarukcuAlimSatisReportService.Summary) As ModernReportInsightKind
        If summary.SupplierCount = 0 Then
            Return ModernReportInsightKind.Info
        End If
        If summary.DifferenceDetailCount > 0 Then
            Return ModernReportInsightKind.Warning
        End If
        ' With 3 suppliers, no differences and a total payable of -150 the result is Info; a total
        ' of exactly 0 gives Good.
        If summary.OdenilecekMeblegTotal > 0D Then
            Return ModernReportInsightKind.Warning
        End If
        If summary.OdenilecekMeblegTotal < 0D Then
            Return ModernReportInsightKind.Info
        End If
        Return ModernReportInsightKind.Good
    End Function

    Private Shared Function Money(ByVal value As Decimal) As String
        ' Formats with the current culture's separators and two decimals and adds the manat sign;
        ' under en-US, 1234.5 becomes "1,234.50 ₼".
        Return value.ToString("n2") & " ₼"
    End Function
End Class
