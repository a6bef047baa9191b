Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public Class CariHesabatReport
    Inherits ModernReportGridForm

    Public Sub New()
        MyBase.New("Cari Hesabat", "Müştəri və firmalar üzrə satış, alış, ödəniş və yekun qalıq", False)
    End Sub

    ''' <summary>
    ''' The report opens on whatever range ReportPeriodHelper.ThisMonth builds from today's
    ''' date, before the user picks another period.
    ''' </summary>
    Protected Overrides Function GetInitialRange() As ReportDateRange
        Return ReportPeriodHelper.ThisMonth(DateTime.Today)
    End Function

    ''' <summary>
    ''' Runs the whole service pipeline for the range, then maps its rows and summary onto the
    ''' form's result: the table feeds the grid, the summary text becomes the insight, and six
    ''' metric tiles carry the counts and totals.
    ''' </summary>
    Protected Overrides Function LoadReportData(range As ReportDateRange) As ModernReportResult
        ' Each call queries the database afresh, so the returned rows are a new snapshot and
        ' nothing is cached between range changes.
        Dim data = CariHesabatReportService.Load(range)
        Dim summary = data.Summary
        ' The status line tells the user why the two money columns differ: the period change
        ' covers only the chosen range, while the final balance also includes everything
        ' before it.
        Dim result As New ModernReportResult With {
            .Table = data.Rows,
            .StatusText = $"{ReportPeriodHelper.BuildReportRangeText(range)} üzrə cari hərəkətlər. 'Bu dövrdə dəyişmə' yalnız seçilən tarix aralığını, 'Yekun qalıq' isə son tarixə qədər yığılan ümumi borc-alacağı göstərir.",
            .InsightText = summary.StatusText,
            .InsightKind = ResolveInsightKind(summary)
        }

        ' Of these tiles, the debtor, creditor and net tiles come from final balances, while
        ' the two trade tiles come from movements inside the period. Example: with final
        ' balances +300 and -120, they show 300.00, 120.00 and 180.00.
        result.Metrics.Add(New ReportMetric("Cari sayı", summary.CariCount.ToString("n0"), Color.FromArgb(69, 90, 100)))
        result.Metrics.Add(New ReportMetric("Bizə borcludurlar", Money(summary.AlacaqTotal), Color.FromArgb(46, 125, 50)))
        result.Metrics.Add(New ReportMetric("Biz borcluyuq", Money(summary.BorcTotal), Color.FromArgb(198, 40, 40)))
        result.Metrics.Add(New ReportMetric("Net balans", Money(summary.NetBalance), Color.FromArgb(30, 136, 229)))
        result.Metrics.Add(New ReportMetric("Müştəriyə satdıq", Money(summary.NetSatisTotal), Color.FromArgb(0, 150, 136)))
        result.Metrics.Add(New ReportMetric("Firmadan aldıq", Money(summary.NetAlisTotal), Color.FromArgb(245, 124, 0)))

        Return result
    End Function

    ''' <summary>
    ''' All columns the data table brings are hidden first. Only the columns set up below are
    ''' given captions, positions and widths. The extra columns the service adds, such as
    ''' OpeningBalance, NetAlis and ReportStatus, are not set up here.
    ''' </summary>
    Protected Overrides Sub ConfigureResultGrid(view As GridView, table As DataTable)
        For Each column As GridColumn In view.Columns
            column.Visible = False
        Next

        ' Auto width is turned off so the fixed widths passed below are kept and the grid
        ' scrolls sideways, instead of squeezing the 650-wide explanation column into the
        ' visible area.
        view.OptionsView.ColumnAutoWidth = False

        ' The third argument is the visible position, from 0 to 10. The field names must match
        ' the columns that CariHesabatReportService creates, or the column will not be found.
        ConfigureTextColumn("CariDisplay", "Cari", 0, 240)
        ConfigureTextColumn("qrubad", "Qrup", 1, 130)
        ConfigureTextColumn("tel1", "Telefon", 2, 120)
        ConfigureMoneyColumn("BizSatdiq", "Müştəriyə satdıq", 3, 135, True)
        ConfigureMoneyColumn("BizAldiq", "Firmadan aldıq", 4, 130, True)
        ConfigureMoneyColumn("BizeOdenis", "O bizə ödədi", 5, 125, True)
        ConfigureMoneyColumn("BizOdenisEtdik", "Biz ona ödədik", 6, 130, True)
        ConfigureMoneyColumn("PeriodBalanceChange", "Bu dövrdə dəyişmə", 7, 150, True)
        ConfigureMoneyColumn("ReportQaliq", "Yekun qalıq", 8, 130, True)
        ConfigureTextColumn("StatusText", "Hesabın vəziyyəti", 9, 170)
        ConfigureTextColumn("HesabIzah", "Sadə izah", 10, 650)
        HideColumn("DetailText")
    End Sub

    ''' <summary>
    ''' Colours only the status and final balance cells. The colour is decided by the hidden
    ''' ReportStatus value, not by the shown text, so the Azerbaijani labels can change without
    ''' breaking the styling.
    ''' </summary>
    Protected Overrides Sub CustomizeRowCellStyle(view As GridView, e As RowCellStyleEventArgs)
        If e.Column Is Nothing OrElse (e.Column.FieldName <> "StatusText" AndAlso e.Column.FieldName <> "ReportQaliq") Then Return

        ' GetRowCellValue reads the field even though ReportStatus is hidden in the grid. The
        ' compared strings must stay identical to those returned by BuildCariFilterStatus,
        ' including "Bagli" written without the special letter.
        Dim status = Convert.ToString(view.GetRowCellValue(e.RowHandle, "ReportStatus"))
        If status = "Alacaq" Then
            e.Appearance.BackColor = Color.FromArgb(220, 252, 231)
            e.Appearance.ForeColor = Color.FromArgb(22, 101, 52)
        ElseIf status = "Borc" Then
            e.Appearance.BackColor = Color.FromArgb(254, 226, 226)
            e.Appearance.ForeColor = Color.FromArgb(153, 27, 27)
        ElseIf status = "Bagli" Then
            e.Appearance.BackColor = Color.FromArgb(241, 245, 249)
            e.Appearance.ForeColor = Color.FromArgb(51, 65, 85)
        End If

        ' Bold font and centre alignment are applied to both columns whatever the status value
        ' is. Only the colours depend on the status.
        e.Appearance.Font = New Font("Segoe UI", 9.0F, FontStyle.Bold)
        e.Appearance.Options.UseBackColor = True
        e.Appearance.Options.UseForeColor = True
        e.Appearance.Options.UseFont = True
        e.Appearance.TextOptions.HAlignment = HorzAlignment.Center
    End Sub

    Protected Overrides Sub ConfigureResultActions(result As ModernReportResult)
        ' Each link filters on ReportStatus and uses the same three codes as the cell styling.
        ' "Hamısı" clears the filter and restores the status text of the result captured in
        ' the closure, so a reload that passes a new result rebinds it.
        SetActionLinks(New ReportActionLink() {
            New ReportActionLink("Bizə borcludurlar", Sub() ApplyGridFilter("[ReportStatus] = 'Alacaq'", "Bu siyahıda son balansı müsbət olan carilər var: onlar bizə borcludur.")),
            New ReportActionLink("Biz borcluyuq", Sub() ApplyGridFilter("[ReportStatus] = 'Borc'", "Bu siyahıda son balansı mənfi olan carilər var: biz onlara borcluyuq.")),
            New ReportActionLink("Bağlı", Sub() ApplyGridFilter("[ReportStatus] = 'Bagli'", "Son balansı sıfır olan carilər göstərilir.")),
            New ReportActionLink("Hamısı", Sub() ClearGridFilter(result.StatusText))
        })
    End Sub

    ''' <summary>
    ''' The checks run in order. An empty list gives Info. Owing more than is owed to us gives
    ''' Warning; for example, Borc 800 against Alacaq 500. Any other open balance gives Info.
    ''' Good is returned only when every account is closed.
    ''' </summary>
    Private Shared Function ResolveInsightKind(summary As CariHesabatSummary) As ModernReportInsightKind
        If summary.CariCount = 0 Then Return ModernReportInsightKind.Info
        ' The BorcTotal > 0 check stops two zero totals from reaching Warning, although the
        ' later checks already handle that case.
        If summary.BorcTotal > summary.AlacaqTotal AndAlso summary.BorcTotal > 0D Then Return ModernReportInsightKind.Warning
        If summary.AlacaqTotal > 0D OrElse summary.BorcTotal > 0D Then Return ModernReportInsightKind.Info
        Return ModernReportInsightKind.Good
    End Function

    ''' <summary>
    ''' Uses the current culture's "n2" format, so 1234.5 becomes "1,234.50 ₼" under an English
    ''' culture. It matches MoneyText in the service, so tiles and row texts look the same.
    ''' </summary>
    Private Shared Function Money(value As Decimal) As String
        Return value.ToString("n2") & " ₼"
    End Function
End Class

''' <summary>
''' Holds every query and row-building step as shared members. The private constructor prevents
''' instances from being created.
''' </summary>
Public NotInheritable Class CariHesabatReportService
    Private Sub New()
    End Sub

    ''' <summary>
    ''' The order is fixed. The SQL rows come first. Balances are added next, because EnrichRows
    ''' reads ReportQaliq and PeriodBalanceChange. The summary comes last, because it reads the
    ''' NetAlis and NetSatis values that EnrichRows computes.
    ''' </summary>
    Public Shared Function Load(range As ReportDateRange) As CariHesabatReportData
        Dim table = LoadRowsFromSql(range)
        ApplyReportBalances(table, range)
        EnrichRows(table, range)

        Dim summary = BuildSummary(table)
        Return New CariHesabatReportData With {.Rows = table, .Summary = summary, .Range = range}
    End Function

    ''' <summary>
    ''' Returns one row per account with id above 1, including accounts without movements. The
    ''' money columns are sums of mexaric minus medaxil, or of one side per movement type code,
    ''' over the movements that fall in the range.
    ''' </summary>
    Private Shared Function LoadRowsFromSql(range As ReportDateRange) As DataTable
        Dim table As New DataTable("cari_umumi_hesabat_pprocedur")
        Dim startValue As Object = DBNull.Value
        Dim endValue As Object = DBNull.Value

        ' Both date parameters stay DBNull unless HasDateFilter is set, and then the SQL's "IS
        ' NULL OR" clauses accept every movement. Reading .Value on both dates assumes a range
        ' with a filter always has both dates, since an empty Nullable throws.
        If range IsNot Nothing AndAlso range.HasDateFilter Then
            startValue = range.StartDate.Value
            endValue = range.EndDate.Value
        End If

        ' Fill opens and closes the connection itself, which is why there is no explicit Open
        ' here, unlike the two balance queries.
        Using connection As New SqlClient.SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            ' The date conditions sit in the LEFT JOIN's ON clause, not in WHERE, so accounts
            ' with no movements in range still come back with zero sums. The end bound is
            ' "before the next day", so the whole end day is included whatever its time part.
            Using command As New SqlClient.SqlCommand(
                "SELECT " &
                "c.id, " &
                "c.idqrub, " &
                "c.kodu, " &
                "c.cariad, " &
                "c.adsoyad, " &
                "c.firma, " &
                "c.tel1, " &
                "c.tel2, " &
                "c.email1, " &
                "c.email2, " &
                "c.unvan, " &
                "c.qeydler, " &
                "COALESCE(SUM(CASE WHEN h.id IS NULL THEN 0 ELSE h.mexaric - h.medaxil END), 0) AS qaliq, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip = 1 THEN h.medaxil ELSE 0 END), 0) AS alis_olunub, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip = 1015 THEN h.mexaric ELSE 0 END), 0) AS Alinan_qaytarilib, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip = 2 THEN h.mexaric ELSE 0 END), 0) AS satis_olunub, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip IN (3, 1009) THEN h.medaxil ELSE 0 END), 0) AS Odenis_alinib, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip IN (4, 1010) THEN h.mexaric ELSE 0 END), 0) AS Odenis_olunub, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip = 1013 THEN h.mexaric ELSE 0 END), 0) AS Evvelden_Borcludur, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip = 1014 THEN h.medaxil ELSE 0 END), 0) AS Evvelden_Alacagi_Var, " &
                "COALESCE(SUM(CASE WHEN h.idherekettip = 1016 THEN h.medaxil ELSE 0 END), 0) AS Satilan_Qaytarilib, " &
                "COALESCE(q.qrubad, N'Umumi') AS qrubad " &
                "FROM dbo.cariler AS c " &
                "LEFT JOIN dbo.cariqrublar AS q " &
                "ON q.id = c.idqrub " &
                "LEFT JOIN dbo.hereketler AS h " &
                "ON h.idcari = c.id " &
                "AND (@StartDate IS NULL OR h.tarix1 >= @StartDate) " &
                "AND (@EndDate IS NULL OR h.tarix1 < DATEADD(DAY, 1, CONVERT(date, @EndDate))) " &
                "WHERE c.id > 1 " &
                "GROUP BY " &
                "c.id, " &
                "c.idqrub, " &
                "c.kodu, " &
                "c.cariad, " &
                "c.adsoyad, " &
                "c.firma, " &
                "c.tel1, " &
                "c.tel2, " &
                "c.email1, " &
                "c.email2, " &
                "c.unvan, " &
                "c.qeydler, " &
                "q.qrubad " &
                "ORDER BY COALESCE(c.cariad, c.firma, c.adsoyad, c.kodu);", connection)
                ' Allows 120 seconds instead of the default 30, because this query aggregates
                ' every movement of every account.
                command.CommandTimeout = 120
                ' The parameters are typed DateTime, so a start value with a time part keeps
                ' it. Movements earlier that same day are then excluded from the period.
                command.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = startValue
                command.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = endValue

                Using adapter As New SqlClient.SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        Return table
    End Function

    ''' <summary>
    ''' Adds three derived balances to each row. OpeningBalance comes from movements before the
    ''' start date. PeriodBalanceChange is the in-range qaliq already in the row. ReportQaliq
    ''' comes from every movement up to the end of the end day.
    ''' </summary>
    Private Shared Sub ApplyReportBalances(table As DataTable, range As ReportDateRange)
        ' Without an id column the balance columns are never created. ReadReportQaliq then
        ' falls back to qaliq for the rest of the pipeline.
        If table Is Nothing OrElse Not table.Columns.Contains("id") Then Return

        EnsureColumn(table, "OpeningBalance", GetType(Decimal))
        EnsureColumn(table, "PeriodBalanceChange", GetType(Decimal))
        EnsureColumn(table, "ReportQaliq", GetType(Decimal))

        ' The two lookups run as separate queries on separate connections. When the data does
        ' not change in between, opening plus period change equals the final balance. Example:
        ' 100 before the start and +50 inside the range give a final balance of 150.
        Dim openingByCari = LoadCariBalancesBefore(range)
        Dim finalByCari = LoadCariBalancesAsOf(range)

        For Each row As DataRow In table.Rows
            ' Rows with a null id keep DBNull in the new columns, which ReadDecimal later
            ' reads as 0.
            If row.IsNull("id") Then Continue For
            Dim cariId = Convert.ToInt32(row("id"))
            Dim opening As Decimal = 0D
            Dim finalBalance As Decimal = 0D
            ' An account missing from either dictionary gets 0. This happens, for example,
            ' with every OpeningBalance when the range has no start date, because the opening
            ' lookup then returns an empty dictionary.
            If openingByCari.TryGetValue(cariId, opening) Then
                row("OpeningBalance") = opening
            Else
                row("OpeningBalance") = 0D
            End If

            ' When there is no date filter, qaliq covers all movements, so the period change
            ' equals the final balance.
            row("PeriodBalanceChange") = ReadDecimal(row, "qaliq")

            If finalByCari.TryGetValue(cariId, finalBalance) Then
                row("ReportQaliq") = finalBalance
            Else
                row("ReportQaliq") = 0D
            End If
        Next
    End Sub

    ''' <summary>
    ''' Balance per account counting every movement up to the end of EndDate's day. It checks
    ''' only EndDate.HasValue, not HasDateFilter. A null range or a missing end date counts all
    ''' movements.
    ''' </summary>
    Public Shared Function LoadCariBalancesAsOf(range As ReportDateRange) As Dictionary(Of Integer, Decimal)
        Dim result As New Dictionary(Of Integer, Decimal)
        Dim endValue As Object = DBNull.Value

        ' DBNull makes the "@EndDate IS NULL" branch true, so no end bound is applied.
        If range IsNot Nothing AndAlso range.EndDate.HasValue Then
            endValue = range.EndDate.Value
        End If

        Using connection As New SqlClient.SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlClient.SqlCommand(
                "SELECT " &
                "c.id, " &
                "COALESCE(SUM(CASE WHEN h.id IS NULL THEN 0 ELSE h.mexaric - h.medaxil END), 0) AS qaliq " &
                "FROM dbo.cariler AS c " &
                "LEFT JOIN dbo.hereketler AS h " &
                "ON h.idcari = c.id " &
                "AND (@EndDate IS NULL OR h.tarix1 < DATEADD(DAY, 1, CONVERT(date, @EndDate))) " &
                "WHERE c.id > 1 " &
                "GROUP BY c.id;", connection)
                command.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = endValue
                ' ExecuteReader needs an open connection, unlike the adapter's Fill.
                connection.Open()
                Using reader = command.ExecuteReader()
                    Dim idOrdinal = reader.GetOrdinal("id")
                    Dim qaliqOrdinal = reader.GetOrdinal("qaliq")
                    Do While reader.Read()
                        ' GetInt32 requires the id column to be an int in SQL, and it throws
                        ' for other types.
                        Dim cariId As Integer = reader.GetInt32(idOrdinal)
                        Dim qaliq As Decimal = If(reader.IsDBNull(qaliqOrdinal), 0D, Convert.ToDecimal(reader(qaliqOrdinal)))
                        ' GROUP BY c.id gives one row per id, so the indexer assignment never
                        ' overwrites an earlier value.
                        result(cariId) = qaliq
                    Loop
                End Using
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Balance per account from movements strictly before StartDate. This is the complement of
    ''' the period query's "&gt;=" condition.
    ''' </summary>
    Private Shared Function LoadCariBalancesBefore(range As ReportDateRange) As Dictionary(Of Integer, Decimal)
        Dim result As New Dictionary(Of Integer, Decimal)
        ' Without a start date there is nothing before the period, so an empty dictionary is
        ' returned and ApplyReportBalances sets every opening balance to 0.
        If Not (range IsNot Nothing AndAlso range.HasDateFilter AndAlso range.StartDate.HasValue) Then
            Return result
        End If

        Using connection As New SqlClient.SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlClient.SqlCommand(
                "SELECT " &
                "c.id, " &
                "COALESCE(SUM(CASE WHEN h.id IS NULL THEN 0 ELSE h.mexaric - h.medaxil END), 0) AS qaliq " &
                "FROM dbo.cariler AS c " &
                "LEFT JOIN dbo.hereketler AS h " &
                "ON h.idcari = c.id " &
                "AND h.tarix1 < @StartDate " &
                "WHERE c.id > 1 " &
                "GROUP BY c.id;", connection)
                command.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = range.StartDate.Value
                connection.Open()
                Using reader = command.ExecuteReader()
                    Dim idOrdinal = reader.GetOrdinal("id")
                    Dim qaliqOrdinal = reader.GetOrdinal("qaliq")
                    Do While reader.Read()
                        Dim cariId As Integer = reader.GetInt32(idOrdinal)
                        Dim qaliq As Decimal = If(reader.IsDBNull(qaliqOrdinal), 0D, Convert.ToDecimal(reader(qaliqOrdinal)))
                        result(cariId) = qaliq
                    Loop
                End Using
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Adds the display columns and fills them from the SQL sums and the balances. Within each
    ''' row the order matters: CariDisplay and ReportPeriodText must be set before the
    ''' explanation builders, which read them back from the row.
    ''' </summary>
    Private Shared Sub EnrichRows(table As DataTable, range As ReportDateRange)
        EnsureColumn(table, "CariDisplay", GetType(String))
        EnsureColumn(table, "NetAlis", GetType(Decimal))
        EnsureColumn(table, "NetSatis", GetType(Decimal))
        EnsureColumn(table, "BizAldiq", GetType(Decimal))
        EnsureColumn(table, "BizSatdiq", GetType(Decimal))
        EnsureColumn(table, "BizeOdenis", GetType(Decimal))
        EnsureColumn(table, "BizOdenisEtdik", GetType(Decimal))
        EnsureColumn(table, "QaliqAbs", GetType(Decimal))
        EnsureColumn(table, "StatusText", GetType(String))
        EnsureColumn(table, "HesabIzah", GetType(String))
        EnsureColumn(table, "DetailText", GetType(String))
        EnsureColumn(table, "ReportPeriodText", GetType(String))
        EnsureColumn(table, "ReportStatus", GetType(String))
        EnsureColumn(table, "ReportRowKind", GetType(String))

        ' The range text is built once and copied to every row, so the detailed explanation
        ' can read it back from the row.
        Dim reportPeriodText = ReportPeriodHelper.BuildReportRangeText(range)

        For Each row As DataRow In table.Rows
            ' The status, colour code and final-balance wording all come from the final
            ' balance, not from the period change.
            Dim qaliq = ReadReportQaliq(row)
            Dim cariName = FirstText(row, "cariad", "firma", "adsoyad", "kodu")

            ' Blank names are skipped in this order: cariad, firma, adsoyad, kodu. The SQL
            ' sort uses the first non-NULL value instead, so a blank but non-NULL cariad still
            ' sorts as blank.
            row("CariDisplay") = If(String.IsNullOrWhiteSpace(cariName), "(Adsız cari)", cariName)
            ' Returns are subtracted from the gross amounts. Example: purchases of 1000 and
            ' returns of 150 give 850. The grid shows the Biz* copies of these values.
            row("NetAlis") = ReadDecimal(row, "alis_olunub") - ReadDecimal(row, "Alinan_qaytarilib")
            row("NetSatis") = ReadDecimal(row, "satis_olunub") - ReadDecimal(row, "Satilan_Qaytarilib")
            row("BizAldiq") = row("NetAlis")
            row("BizSatdiq") = row("NetSatis")
            row("BizeOdenis") = ReadDecimal(row, "Odenis_alinib")
            row("BizOdenisEtdik") = ReadDecimal(row, "Odenis_olunub")
            row("QaliqAbs") = Math.Abs(qaliq)
            row("ReportPeriodText") = reportPeriodText
            row("StatusText") = BuildCariStatus(qaliq)
            ' Needs BizSatdiq, BizAldiq, BizeOdenis, BizOdenisEtdik and CariDisplay already
            ' set on this row, which is why it comes after them.
            row("HesabIzah") = BuildPlainCariExplanation(row)
            row("DetailText") = BuildDetailedCariExplanation(row)
            ' The codes "Alacaq", "Borc" and "Bagli" are the contract with the form's cell
            ' styling and filter links.
            row("ReportStatus") = BuildCariFilterStatus(qaliq)
            row("ReportRowKind") = BuildRowKind(qaliq)
        Next
    End Sub

    ''' <summary>
    ''' Adds up every row. A row with no movements is still counted in CariCount and the closed
    ''' count. The trade totals come from the period sums, while the debtor and creditor totals
    ''' come from the final balances.
    ''' </summary>
    Private Shared Function BuildSummary(table As DataTable) As CariHesabatSummary
        Dim summary As New CariHesabatSummary
        If table Is Nothing Then Return summary

        For Each row As DataRow In table.Rows
            summary.CariCount += 1
            ' The gross and return totals are kept separately in the summary, alongside the
            ' net totals below.
            summary.AlisTotal += ReadDecimal(row, "alis_olunub")
            summary.AlisQaytarmaTotal += ReadDecimal(row, "Alinan_qaytarilib")
            summary.SatisTotal += ReadDecimal(row, "satis_olunub")
            summary.SatisQaytarmaTotal += ReadDecimal(row, "Satilan_Qaytarilib")
            summary.OdenisAlinibTotal += ReadDecimal(row, "Odenis_alinib")
            summary.OdenisOlunubTotal += ReadDecimal(row, "Odenis_olunub")
            summary.NetAlisTotal += ReadDecimal(row, "NetAlis")
            summary.NetSatisTotal += ReadDecimal(row, "NetSatis")

            ' The sign is split: positive balances add to AlacaqTotal, negative balances add
            ' their absolute value to BorcTotal, and zero counts as closed. Example: +300,
            ' -120 and 0 give 300, 120 and one account in each count.
            Dim qaliq = ReadReportQaliq(row)
            If qaliq > 0D Then
                summary.AlacaqTotal += qaliq
                summary.AlacaqliCariCount += 1
            ElseIf qaliq < 0D Then
                summary.BorcTotal += Math.Abs(qaliq)
                summary.BorcluCariCount += 1
            Else
                summary.BagliCariCount += 1
            End If
        Next

        ' Both totals are non-negative, so a negative NetBalance means we owe more than is
        ' owed to us.
        summary.NetBalance = summary.AlacaqTotal - summary.BorcTotal
        summary.StatusText = BuildSummaryStatus(summary)
        Return summary
    End Function

    Private Shared Function BuildSummaryStatus(summary As CariHesabatSummary) As String
        ' CariCount counts every row, so this message appears only when the query returned no
        ' accounts at all.
        If summary.CariCount = 0 Then Return "Bu dövr üçün cari hərəkət tapılmadı."

        If summary.BorcTotal > 0D AndAlso summary.AlacaqTotal > 0D Then
            Return $"Son tarixə görə {summary.AlacaqliCariCount:n0} cari bizə borcludur, {summary.BorcluCariCount:n0} cariyə biz borcluyuq. 'Bu dövrdə dəyişmə' seçilən tarix aralığıdır, 'Yekun qalıq' əvvəlki qalığı da nəzərə alan son nəticədir."
        End If

        If summary.BorcTotal > 0D Then
            Return $"Son tarixə görə {summary.BorcluCariCount:n0} cariyə biz borcluyuq. 'Bu dövrdə dəyişmə' seçilən tarix aralığıdır, 'Yekun qalıq' əvvəlki qalığı da nəzərə alan son nəticədir."
        End If

        If summary.AlacaqTotal > 0D Then
            Return $"Son tarixə görə {summary.AlacaqliCariCount:n0} cari bizə borcludur. 'Bu dövrdə dəyişmə' seçilən tarix aralığıdır, 'Yekun qalıq' əvvəlki qalığı da nəzərə alan son nəticədir."
        End If

        Return "Açıq cari balans yoxdur."
    End Function

    ''' <summary>
    ''' Positive means the account owes us, negative means we owe it, and exactly zero is
    ''' closed. BuildCariFilterStatus and BuildRowKind use the same thresholds.
    ''' </summary>
    Private Shared Function BuildCariStatus(qaliq As Decimal) As String
        If qaliq > 0D Then Return "Bizə borcludur"
        If qaliq < 0D Then Return "Biz borcluyuq"
        Return "Bağlı"
    End Function

    ''' <summary>
    ''' Builds the single-line explanation for the grid from the row's own columns. The
    ''' final-balance clause is requested in lower case and without a full stop, because the
    ''' template adds its own period.
    ''' </summary>
    Private Shared Function BuildPlainCariExplanation(row As DataRow) As String
        Dim cariName = FirstText(row, "CariDisplay", "Cari", "cariad")
        If String.IsNullOrWhiteSpace(cariName) Then cariName = "Bu cari"

        Dim sold = ReadDecimal(row, "BizSatdiq")
        Dim bought = ReadDecimal(row, "BizAldiq")
        Dim theyPaid = ReadDecimal(row, "BizeOdenis")
        Dim wePaid = ReadDecimal(row, "BizOdenisEtdik")
        Dim periodChange = ReadDecimal(row, "PeriodBalanceChange")
        Dim finalBalance = ReadReportQaliq(row)

        Return $"{cariName}: bu dövrdə müştəriyə {MoneyText(sold)} satış, firmadan {MoneyText(bought)} alış görünüb. O bizə {MoneyText(theyPaid)} ödəyib, biz ona {MoneyText(wePaid)} ödəmişik. {BuildPeriodMovementText(periodChange)} Yekun qalıq {MoneyText(finalBalance)}-dir; {BuildFinalBalanceText(cariName, finalBalance, True)}."
    End Function

    ''' <summary>
    ''' Builds the multi-line version stored in DetailText. Unlike the short version, it also
    ''' states the opening balance, which comes from the rows before the start date.
    ''' </summary>
    Private Shared Function BuildDetailedCariExplanation(row As DataRow) As String
        Dim cariName = FirstText(row, "CariDisplay", "Cari", "cariad")
        If String.IsNullOrWhiteSpace(cariName) Then cariName = "Bu cari"

        Dim periodText = FirstText(row, "ReportPeriodText")
        If String.IsNullOrWhiteSpace(periodText) Then periodText = "Seçilən dövr"

        Dim sold = ReadDecimal(row, "BizSatdiq")
        Dim bought = ReadDecimal(row, "BizAldiq")
        Dim theyPaid = ReadDecimal(row, "BizeOdenis")
        Dim wePaid = ReadDecimal(row, "BizOdenisEtdik")
        Dim opening = ReadDecimal(row, "OpeningBalance")
        Dim periodChange = ReadDecimal(row, "PeriodBalanceChange")
        Dim finalBalance = ReadReportQaliq(row)

        Return $"{cariName} üçün sadə izah:" & Environment.NewLine &
               $"{periodText} üzrə baxırsınız." & Environment.NewLine &
               $"Bu dövrdə bu cari ilə hərəkətlər belə olub: müştəriyə {MoneyText(sold)} satış yazılıb, firmadan {MoneyText(bought)} mal alınmış kimi görünür. Qarşı tərəf bizə {MoneyText(theyPaid)} ödəyib, biz isə ona {MoneyText(wePaid)} ödəmişik." & Environment.NewLine &
               $"Dövr başlayanda əvvəlki açıq qalıq {MoneyText(opening)} idi. {BuildPeriodMovementText(periodChange)} Bu rəqəm yalnız seçilmiş tarix aralığındakı hərəkətləri göstərir." & Environment.NewLine &
               $"Yekun qalıq {MoneyText(finalBalance)}-dir. Yekun qalıq seçilən son tarixə qədər yığılmış ümumi nəticədir, yəni əvvəlki qalıq da bu nəticəyə daxildir." & Environment.NewLine &
               BuildFinalBalanceText(cariName, finalBalance, False)
    End Function

    ''' <summary>
    ''' Positive is described as in our favour and negative as in the other side's favour. The
    ''' amount is shown as an absolute value, so -75 is written as 75.00 ₼.
    ''' </summary>
    Private Shared Function BuildPeriodMovementText(periodChange As Decimal) As String
        If periodChange > 0D Then
            Return $"Bu dövrdə hesab bizim xeyrimizə {MoneyText(periodChange)} dəyişib."
        ElseIf periodChange < 0D Then
            Return $"Bu dövrdə hesab qarşı tərəfin xeyrinə {MoneyText(Math.Abs(periodChange))} dəyişib."
        End If

        Return "Bu dövrdə hesabda əlavə borc-alacaq fərqi yaranmayıb."
    End Function

    ''' <summary>
    ''' When lowerCaseStart is True, the text is returned as is, for embedding after a
    ''' semicolon. Otherwise its first letter is upper-cased and a full stop is added. For a
    ''' negative balance, for example, "biz ..." becomes "Biz ...".
    ''' </summary>
    Private Shared Function BuildFinalBalanceText(name As String, finalBalance As Decimal, lowerCaseStart As Boolean) As String
        Dim result As String

        If finalBalance > 0D Then
            result = $"{name} bizə {MoneyText(finalBalance)} borcludur. Bu, seçilən son tarixə qədər bizə ödənməli qalan məbləğdir"
        ElseIf finalBalance < 0D Then
            result = $"biz {name} tərəfə {MoneyText(Math.Abs(finalBalance))} borcluyuq. Bu, seçilən son tarixə qədər bizim ödəməli olduğumuz məbləğdir"
        Else
            result = $"{name} ilə hesab bağlıdır. Açıq borc və ya alacaq görünmür"
        End If

        If lowerCaseStart Then Return result
        Return Char.ToUpper(result(0)) & result.Substring(1) & "."
    End Function

    ''' <summary>
    ''' Same format as Money in the form, so the row texts and the tiles format amounts
    ''' identically.
    ''' </summary>
    Private Shared Function MoneyText(value As Decimal) As String
        Return value.ToString("n2") & " ₼"
    End Function

    Private Shared Function BuildCariFilterStatus(qaliq As Decimal) As String
        If qaliq > 0D Then Return "Alacaq"
        If qaliq < 0D Then Return "Borc"
        Return "Bagli"
    End Function

    ''' <summary>
    ''' Accounts with a zero balance get an empty kind rather than a third value.
    ''' </summary>
    Private Shared Function BuildRowKind(qaliq As Decimal) As String
        If qaliq > 0D Then Return "Good"
        If qaliq < 0D Then Return "Warning"
        Return String.Empty
    End Function

    ''' <summary>
    ''' Adds the column only when it is absent, so running a step twice on the same table does
    ''' not throw a duplicate-column error.
    ''' </summary>
    Private Shared Sub EnsureColumn(table As DataTable, columnName As String, columnType As Type)
        If Not table.Columns.Contains(columnName) Then table.Columns.Add(columnName, columnType)
    End Sub

    ''' <summary>
    ''' A missing row, a missing column or DBNull all read as 0. A non-numeric value still makes
    ''' Convert.ToDecimal throw.
    ''' </summary>
    Private Shared Function ReadDecimal(row As DataRow, columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return 0D
        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' Prefers the final balance column and falls back to the raw qaliq sum when
    ''' ApplyReportBalances did not add it.
    ''' </summary>
    Private Shared Function ReadReportQaliq(row As DataRow) As Decimal
        If row IsNot Nothing AndAlso row.Table.Columns.Contains("ReportQaliq") Then
            Return ReadDecimal(row, "ReportQaliq")
        End If

        Return ReadDecimal(row, "qaliq")
    End Function

    ''' <summary>
    ''' Returns the first listed column that exists, is not null and is not blank after
    ''' trimming. Columns absent from the table are skipped. It returns an empty string when
    ''' none match.
    ''' </summary>
    Private Shared Function FirstText(row As DataRow, ParamArray columnNames() As String) As String
        For Each columnName In columnNames
            If row.Table.Columns.Contains(columnName) AndAlso Not row.IsNull(columnName) Then
                Dim value = Convert.ToString(row(columnName)).Trim()
                If value.Length > 0 Then Return value
            End If
        Next
        Return String.Empty
    End Function
End Class
