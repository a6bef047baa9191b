Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Builds a per-supplier purchase/sales/payment report and a list of purchase lines whose invoice
''' party does not match the supplier on the product card, both as DataTables for display.
''' LoadReport fetches the main rows, from a stored procedure when nothing is filtered and from
''' inline SQL otherwise, and NormalizeReportTable then gives both sources the same columns and
''' non-null amounts. BuildSummary totals those rows, picks the latest payment and composes status
''' texts. It also fetches the mismatch list through LoadDifferenceDetails unless the caller passes
''' one in. Every method is Shared and the class cannot be instantiated, so no state is kept between
''' calls.
''' </summary>
Public NotInheritable Class TedarukcuAlimSatisReportService
    ''' <summary>
    ''' Used only on the unfiltered path; the inline SQL in LoadReportFromSql is used whenever a
    ''' date or supplier filter is given.
    ''' </summary>
    Private Const ProcedureName As String = "dbo.p_Tedarukcu_AlimSatisOzet_All"
    ''' <summary>
    ''' Copied unchanged into every Summary as its ExplanationText.
    ''' </summary>
    Private Const ExplanationText As String = "Bu hesabat cari borcu deyil. Məhsul kartındakı tədarükçüyə görə satılan malların maya dəyərindən həmin tədarükçüyə etdiyimiz ödəniş çıxılır və satışa görə hələ ödəniləcək məbləğ göstərilir."

    ''' <summary>
    ''' Private constructor on a NotInheritable class: the type is only a holder for Shared members.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Overload for callers holding a ReportDateRange; a missing range or one without a date filter
    ''' means no date limits, but the supplier filter still applies.
    ''' </summary>
    Public Shared Function LoadReport(range As ReportDateRange, Optional idTedarukcu As Integer = 0) As DataTable
        If range Is Nothing OrElse Not range.HasDateFilter Then
            Return LoadReport(Nothing, Nothing, idTedarukcu)
        End If

        ' Time parts are dropped here so the date-only parameters cover whole days.
        Return LoadReport(range.StartDate.Value.Date, range.EndDate.Value.Date, idTedarukcu)
    End Function

    ''' <summary>
    ''' Routes the query: any start date, end date or positive supplier id goes to the parameterised
    ''' inline SQL; with all three absent the stored procedure runs without parameters. Either way
    ''' the result passes through NormalizeReportTable, so callers always get the same column set.
    ''' </summary>
    Public Shared Function LoadReport(basTarix As Date?, sonTarix As Date?, Optional idTedarukcu As Integer = 0) As DataTable
        Dim table As New DataTable("TedarukcuAlimSatis")

        ' A zero or negative idTedarukcu counts as no supplier filter, so a call with only a
        ' negative id still uses the stored procedure.
        If basTarix.HasValue OrElse sonTarix.HasValue OrElse idTedarukcu > 0 Then
            table = LoadReportFromSql(basTarix, sonTarix, idTedarukcu)
            NormalizeReportTable(table)
            Return table
        End If

        ' A fresh connection per call; the Using blocks close it and dispose the command and
        ' adapter even if Fill throws.
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlCommand(ProcedureName, connection)
                command.CommandType = CommandType.StoredProcedure
                command.CommandTimeout = 120

                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        ' The stored procedure's result may lack some of the columns BuildSummary reads;
        ' normalising adds them and replaces null amounts with zero.
        NormalizeReportTable(table)
        Return table
    End Function

    ''' <summary>
    ''' Runs the inline report query with four parameters and returns the raw table; the caller
    ''' normalises it.
    ''' </summary>
    Private Shared Function LoadReportFromSql(basTarix As Date?, sonTarix As Date?, idTedarukcu As Integer) As DataTable
        Dim table As New DataTable("TedarukcuAlimSatis")
        ' Purchases and Sales are grouped by the supplier on the product card, but Payments is
        ' grouped by the party on the payment movement, and Stock is never date-filtered. The
        ' price chains use NULLIF so that a zero price falls through to the next one. For example,
        ' 10 units with girenqiymet 0 and menfetqiymet 4.50 give 45.00. Rows joins the four sets
        ' with chained FULL OUTER JOINs on a coalesced key, so a supplier found only in Stock or
        ' Payments still gets a row. OdenilecekMebleg is sales cost minus payments. Stock-only
        ' rows are kept only when no date filter is set.
        Dim sql = "WITH Suppliers AS (" &
            "    SELECT id AS idtedaukcu, COALESCE(NULLIF(cariad, ''), NULLIF(firma, ''), N'(Adsız tədarükçü)') AS Tedarukcu" &
            "    FROM dbo.cariler" &
            "    WHERE id > 1" &
            ")," &
            "Purchases AS (" &
            "    SELECT ISNULL(me.idtedaukcu, 0) AS idtedaukcu," &
            "           SUM(CAST(ISNULL(mh.giren, 0) * COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS AlinanMal" &
            "    FROM dbo.hereketler h" &
            "    INNER JOIN dbo.malhereket mh ON mh.idqaime = h.idqaime" &
            "    INNER JOIN dbo.mehsul me ON me.id = mh.idmal" &
            "    WHERE h.idherekettip = 1" &
            "      AND mh.idqaimetipi = 1" &
            "      AND ISNULL(me.idtedaukcu, 0) <> 1" &
            "      AND (@BasTarix IS NULL OR h.tarix1 >= @BasTarix)" &
            "      AND (@SonTarix IS NULL OR h.tarix1 < DATEADD(day, 1, @SonTarix))" &
            "    GROUP BY ISNULL(me.idtedaukcu, 0)" &
            ")," &
            "Sales AS (" &
            "    SELECT ISNULL(me.idtedaukcu, 0) AS idtedaukcu," &
            "           SUM(CAST(ISNULL(mh.cixan, ISNULL(mh.miqdar, 0)) * COALESCE(NULLIF(mh.menfetqiymet, 0), NULLIF(mh.girenqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2))) AS SatilanMalMayaDeyeri" &
            "    FROM dbo.hereketler h" &
            "    INNER JOIN dbo.malhereket mh ON mh.idqaime = h.idqaime" &
            "    INNER JOIN dbo.mehsul me ON me.id = mh.idmal" &
            "    WHERE h.idherekettip = 2" &
            "      AND mh.idqaimetipi = 5" &
            "      AND ISNULL(me.idtedaukcu, 0) <> 1" &
            "      AND (@BasTarix IS NULL OR h.tarix1 >= @BasTarix)" &
            "      AND (@SonTarix IS NULL OR h.tarix1 < DATEADD(day, 1, @SonTarix))" &
            "    GROUP BY ISNULL(me.idtedaukcu, 0)" &
            ")," &
            "Stock AS (" &
            "    SELECT ISNULL(idtedaukcu, 0) AS idtedaukcu," &
            "           SUM(CAST(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) * ISNULL(aqiymet, 0) ELSE 0 END AS decimal(18,2))) AS QalanMalDeyeri" &
            "    FROM dbo.mehsul" &
            "    WHERE ISNULL(idtedaukcu, 0) <> 1" &
            "    GROUP BY ISNULL(idtedaukcu, 0)" &
            ")," &
            "Payments AS (" &
            "    SELECT idcari AS idtedaukcu," &
            "           SUM(CAST(ISNULL(mexaric, 0) AS decimal(18,2))) AS OdenilenMebleg," &
            "           MAX(tarix1) AS SonOdenisTarixi" &
            "    FROM dbo.hereketler" &
            "    WHERE idherekettip IN (1010, 4)" &
            "      AND idcari > 1" &
            "      AND (@BasTarix IS NULL OR tarix1 >= @BasTarix)" &
            "      AND (@SonTarix IS NULL OR tarix1 < DATEADD(day, 1, @SonTarix))" &
            "    GROUP BY idcari" &
            ")," &
            "Rows AS (" &
            "    SELECT COALESCE(p.idtedaukcu, sa.idtedaukcu, st.idtedaukcu, pay.idtedaukcu) AS idtedaukcu," &
            "           ISNULL(p.AlinanMal, 0) AS AlinanMal," &
            "           ISNULL(sa.SatilanMalMayaDeyeri, 0) AS SatilanMalMayaDeyeri," &
            "           ISNULL(st.QalanMalDeyeri, 0) AS QalanMalDeyeri," &
            "           ISNULL(pay.OdenilenMebleg, 0) AS OdenilenMebleg," &
            "           pay.SonOdenisTarixi" &
            "    FROM Purchases p" &
            "    FULL OUTER JOIN Sales sa ON sa.idtedaukcu = p.idtedaukcu" &
            "    FULL OUTER JOIN Stock st ON st.idtedaukcu = COALESCE(p.idtedaukcu, sa.idtedaukcu)" &
            "    FULL OUTER JOIN Payments pay ON pay.idtedaukcu = COALESCE(p.idtedaukcu, sa.idtedaukcu, st.idtedaukcu)" &
            ")" &
            " SELECT ROW_NUMBER() OVER (ORDER BY COALESCE(s.Tedarukcu, N'(Adsız tədarükçü)')) AS Sira," &
            "       r.idtedaukcu," &
            "       COALESCE(s.Tedarukcu, N'(Adsız tədarükçü)') AS Tedarukcu," &
            "       r.AlinanMal," &
            "       r.SatilanMalMayaDeyeri," &
            "       r.QalanMalDeyeri," &
            "       r.OdenilenMebleg AS SonOdenis," &
            "       r.OdenilenMebleg," &
            "       r.SonOdenisTarixi," &
            "       CAST(r.SatilanMalMayaDeyeri - r.OdenilenMebleg AS decimal(18,2)) AS OdenilecekMebleg" &
            " FROM Rows r" &
            " LEFT JOIN Suppliers s ON s.idtedaukcu = r.idtedaukcu" &
            " WHERE (@IdTedarukcu <= 0 OR r.idtedaukcu = @IdTedarukcu)" &
            "  AND (r.AlinanMal <> 0 OR r.SatilanMalMayaDeyeri <> 0 OR r.OdenilenMebleg <> 0 OR (@HasDateFilter = 0 AND r.QalanMalDeyeri <> 0))" &
            " ORDER BY COALESCE(s.Tedarukcu, N'(Adsiz tedarukcu)');"

        ' CommandType stays Text here, unlike the stored-procedure path.
        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlCommand(sql, connection)
                command.CommandTimeout = 120
                ' Null dates become DBNull, which makes the matching "@X IS NULL OR" condition in
                ' the SQL pass every row. The end date is compared as tarix1 < end + 1 day, so the
                ' whole end day is included whatever the time of day.
                command.Parameters.Add("@BasTarix", SqlDbType.DateTime).Value = SqlDateValue(basTarix)
                command.Parameters.Add("@SonTarix", SqlDbType.DateTime).Value = SqlDateValue(sonTarix)
                ' Clamped so a negative id behaves like zero, which the SQL reads as "all
                ' suppliers".
                command.Parameters.Add("@IdTedarukcu", SqlDbType.Int).Value = Math.Max(0, idTedarukcu)
                ' Tells the final WHERE whether rows with only remaining stock value may appear.
                ' Stock has no date, so it is shown only for the unbounded report.
                command.Parameters.Add("@HasDateFilter", SqlDbType.Bit).Value = basTarix.HasValue OrElse sonTarix.HasValue

                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        Return table
    End Function

    ''' <summary>
    ''' Builds display totals from a report table already returned by LoadReport. Mismatch details
    ''' passed in are reused; otherwise they are queried for the same range. The mismatch texts are
    ''' filled even when table is Nothing, so a Summary always carries them.
    ''' </summary>
    Public Shared Function BuildSummary(table As DataTable, Optional range As ReportDateRange = Nothing, Optional differenceDetails As DataTable = Nothing) As Summary
        Dim summary As New Summary()
        summary.ExplanationText = ExplanationText
        ' A Nothing range makes LoadDifferenceDetails run without date limits.
        Dim mismatchDetails = If(differenceDetails, LoadDifferenceDetails(range))
        ' If the detail query failed, LoadDifferenceDetails returns one row holding the error
        ' text and marks the table, so the count here is 0 and the texts show the error.
        Dim detailsFailed = mismatchDetails IsNot Nothing AndAlso mismatchDetails.ExtendedProperties.ContainsKey("LoadError")
        summary.DifferenceDetailCount = If(mismatchDetails Is Nothing OrElse detailsFailed, 0, mismatchDetails.Rows.Count)
        If detailsFailed Then
            summary.MismatchWarningText = Convert.ToString(mismatchDetails.ExtendedProperties("LoadError"))
            summary.DifferenceIntroText = summary.MismatchWarningText
        Else
            summary.MismatchWarningText = BuildMismatchWarningText(mismatchDetails)
            summary.DifferenceIntroText = BuildDifferenceIntroText(summary.DifferenceDetailCount)
        End If

        ' With no table, the totals stay zero, LastPaymentText reports no payment and StatusText
        ' stays empty.
        If table Is Nothing Then
            Return summary
        End If

        ' One row per supplier, because both SQL paths return rows grouped by supplier.
        summary.SupplierCount = table.Rows.Count

        For Each row As DataRow In table.Rows
            summary.AlinanMalTotal += ReadDecimal(row, "AlinanMal")
            summary.SatilanMalMayaDeyeriTotal += ReadDecimal(row, "SatilanMalMayaDeyeri")
            summary.QalanMalDeyeriTotal += ReadDecimal(row, "QalanMalDeyeri")
            summary.SonOdenisTotal += ReadDecimal(row, "SonOdenis")
            summary.OdenilecekMeblegTotal += ReadDecimal(row, "OdenilecekMebleg")
            summary.OdenilenMeblegTotal += ReadDecimal(row, "OdenilenMebleg")

            ' Checked because the table may come from a source without that column. Rows with no
            ' payment date do not take part in choosing the last payment.
            If row.Table.Columns.Contains("SonOdenisTarixi") AndAlso Not row.IsNull("SonOdenisTarixi") Then
                Dim paymentDate = Convert.ToDateTime(row("SonOdenisTarixi"))
                ' Strict comparison: when two suppliers share the latest date, the first row in
                ' table order is kept. The inline query orders rows by supplier name.
                If Not summary.LastPaymentDate.HasValue OrElse paymentDate > summary.LastPaymentDate.Value Then
                    summary.LastPaymentDate = paymentDate
                    ' In the inline SQL, SonOdenis is selected from the same summed
                    ' OdenilenMebleg, so this is that supplier's payment total for the period.
                    summary.LastPaymentAmount = ReadDecimal(row, "SonOdenis")
                    summary.LastPaymentSupplier = Convert.ToString(row("Tedarukcu"))
                End If
            End If
        Next

        ' An empty table is reported first, before the sign of the total is looked at.
        If summary.SupplierCount = 0 Then
            summary.StatusText = "Bu dövr üçün tədarükçü üzrə satışa görə ödəniş hərəkəti tapılmadı."
        ElseIf summary.OdenilecekMeblegTotal > 0D Then
            summary.StatusText = $"Satılan malların maya dəyərinə görə tədarükçülərə hələ {summary.OdenilecekMeblegTotal:n2} ₼ ödəməliyik. Hesab: satılan malın maya dəyəri - tədarükçüyə etdiyimiz ödəniş."
        ElseIf summary.OdenilecekMeblegTotal < 0D Then
            summary.StatusText = $"Bu hesaba görə {Math.Abs(summary.OdenilecekMeblegTotal):n2} ₼ artıq ödəniş görünür. Yəni tədarükçüyə etdiyimiz ödəniş satılan malların maya dəyərindən çoxdur."
        Else
            summary.StatusText = "Seçilən dövr üzrə satışa görə tədarükçü ödənişi bağlıdır: satılan malların maya dəyəri ilə etdiyimiz ödəniş bərabərdir."
        End If

        Return summary
    End Function

    ''' <summary>
    ''' Lists purchase lines where the invoice party differs from the card supplier, or where the
    ''' product was bought from more than one party in the period. Rows are grouped per product,
    ''' invoice party and card supplier, with invoice count, date span, quantity and value.
    ''' </summary>
    Public Shared Function LoadDifferenceDetails(range As ReportDateRange) As DataTable
        Dim table As New DataTable("TedarukcuDifferenceDetails")

        ' Any failure, such as connection, timeout or SQL error, is caught and turned into a
        ' single row whose Sebeb holds the message. The method therefore never throws for query
        ' errors and the summary still renders.
        Try
            Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
                Using command As New SqlCommand(
                    "WITH PurchaseRows AS (" &
                    "    SELECT mh.idmal," &
                    "           COALESCE(NULLIF(me.mehsul, ''), N'(adsız məhsul)') AS MehsulAdi," &
                    "           COALESCE(NULLIF(me.barkod, ''), N'') AS Barkod," &
                    "           ISNULL(h.idcari, 0) AS QaimeCariId," &
                    "           ISNULL(me.idtedaukcu, 0) AS KartTedarukcuId," &
                    "           h.idqaime," &
                    "           h.nomre," &
                    "           h.tarix1," &
                    "           COALESCE(NULLIF(c.cariad, ''), NULLIF(c.firma, ''), N'(adsız cari)') AS QaimeCari," &
                    "           COALESCE(NULLIF(tc.cariad, ''), NULLIF(tc.firma, ''), N'təyin edilməyib') AS KartTedarukcu," &
                    "           ISNULL(mh.miqdar, 0) AS Miqdar," &
                    "           CAST(ISNULL(mh.miqdar, 0) * COALESCE(NULLIF(mh.girenqiymet, 0), NULLIF(mh.menfetqiymet, 0), NULLIF(me.aqiymet, 0), 0) AS decimal(18,2)) AS Deyer" &
                    "    FROM dbo.hereketler AS h" &
                    "    INNER JOIN dbo.malhereket AS mh ON mh.idqaime = h.idqaime AND mh.idqaimetipi = 1" &
                    "    INNER JOIN dbo.mehsul AS me ON me.id = mh.idmal" &
                    "    LEFT JOIN dbo.cariler AS c ON c.id = h.idcari" &
                    "    LEFT JOIN dbo.cariler AS tc ON tc.id = me.idtedaukcu" &
                    "    WHERE h.idherekettip = 1" &
                    "      AND h.idcari > 1" &
                    "      AND ISNULL(me.idtedaukcu, 0) <> 1" &
                    "      AND (@StartDate IS NULL OR h.tarix1 >= @StartDate)" &
                    "      AND (@EndDate IS NULL OR h.tarix1 < DATEADD(day, 1, @EndDate))" &
                    ")," &
                    "ProductStats AS (" &
                    "    SELECT idmal, COUNT(DISTINCT QaimeCariId) AS CariSayi" &
                    "    FROM PurchaseRows" &
                    "    GROUP BY idmal" &
                    ")," &
                    "ProblemRows AS (" &
                    "    SELECT p.*," &
                    "           ps.CariSayi," &
                    "           CASE WHEN p.KartTedarukcuId <> p.QaimeCariId AND ps.CariSayi > 1 THEN N'Məhsul həm fərqli carilərdən alınıb, həm də bu qaimə carisi məhsul kartındakı tədarükçüdən fərqlidir.'" &
                    "                WHEN p.KartTedarukcuId <> p.QaimeCariId THEN N'Qaimə carisi məhsul kartındakı tədarükçüdən fərqlidir.'" &
                    "                ELSE N'Məhsul seçilən dövrdə birdən çox caridən alınıb.'" &
                    "           END AS Sebeb ," &
                    "           CASE WHEN p.KartTedarukcuId <> p.QaimeCariId AND ps.CariSayi > 1 THEN N'Kart fərqi + çox cari'" &
                    "                WHEN p.KartTedarukcuId <> p.QaimeCariId THEN N'Kart tədarükçüsü fərqlidir'" &
                    "                ELSE N'Bir məhsul çox caridən alınıb'" &
                    "           END AS FerqTipi" &
                    "    FROM PurchaseRows AS p" &
                    "    INNER JOIN ProductStats AS ps ON ps.idmal = p.idmal" &
                    "    WHERE p.KartTedarukcuId <> p.QaimeCariId OR ps.CariSayi > 1" &
                    ")" &
                    " SELECT idmal," &
                    "       MehsulAdi," &
                    "       Barkod," &
                    "       QaimeCari," &
                    "       KartTedarukcu," &
                    "       CariSayi," &
                    "       COUNT(DISTINCT idqaime) AS QaimeSayi," &
                    "       MIN(CONVERT(date, tarix1)) AS IlkTarix," &
                    "       MAX(CONVERT(date, tarix1)) AS SonTarix," &
                    "       CAST(SUM(Miqdar) AS decimal(18,3)) AS Miqdar," &
                    "       CAST(SUM(Deyer) AS decimal(18,2)) AS Deyer," &
                    "       MAX(FerqTipi) AS FerqTipi," &
                    "       MAX(Sebeb) AS Sebeb" &
                    " FROM ProblemRows" &
                    " GROUP BY idmal, MehsulAdi, Barkod, QaimeCari, KartTedarukcu, CariSayi" &
                    " ORDER BY MehsulAdi, QaimeCari, KartTedarukcu;", connection)
                    command.CommandTimeout = 120
                    Dim basTarix As Date? = Nothing
                    Dim sonTarix As Date? = Nothing
                    ' Same rule as LoadReport: without a date filter on the range, both dates stay
                    ' Nothing and no date limit applies.
                    If range IsNot Nothing AndAlso range.HasDateFilter Then
                        basTarix = range.StartDate
                        sonTarix = range.EndDate
                    End If
                    ' SqlDateValue strips the time, and the SQL adds one day to the end date, so
                    ' whole days are covered as in the main report.
                    command.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = SqlDateValue(basTarix)
                    command.Parameters.Add("@EndDate", SqlDbType.DateTime).Value = SqlDateValue(sonTarix)

                    Using adapter As New SqlDataAdapter(command)
                        adapter.Fill(table)
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' Replaces any partly filled table with a one-column table; NormalizeDifferenceDetails
            ' then adds the other columns and fills their defaults.
            table = New DataTable("TedarukcuDifferenceDetails")
            table.Columns.Add("Sebeb", GetType(String))
            Dim row = table.NewRow()
            Dim message = "Məhsul-tədarükçü uyğunluğu yoxlanmadı: " & ex.Message
            row("Sebeb") = message
            table.Rows.Add(row)
            table.ExtendedProperties("LoadError") = message
        End Try

        ' Runs on both the success and error paths so callers can always read every expected
        ' column and TarixAraligi.
        NormalizeDifferenceDetails(table)
        Return table
    End Function

    ''' <summary>
    ''' Builds the warning from the count plus the first row as an example. Rows come ordered by
    ''' product name, so the example is the alphabetically first product.
    ''' </summary>
    Private Shared Function BuildMismatchWarningText(details As DataTable) As String
        If details Is Nothing OrElse details.Rows.Count = 0 Then
            Return "Məhsul kartı ilə alış qaiməsi arasında tədarükçü fərqi görünmür."
        End If

        ' Safe to index here because the empty case returned above.
        Dim row = details.Rows(0)
        Dim builder As New System.Text.StringBuilder()
        builder.Append("Diqqət: seçilən dövrdə ")
        builder.Append(details.Rows.Count.ToString("n0"))
        builder.Append(" kart-qaimə fərqi tapıldı. Misal: alış qaiməsindəki firma ")
        builder.Append(ReadText(row, "QaimeCari"))
        builder.Append(", məhsul ")
        builder.Append(ReadText(row, "MehsulAdi"))
        builder.Append(", alış dəyəri ")
        builder.Append(ReadDecimal(row, "Deyer").ToString("n2"))
        builder.Append(" ₼; məhsul kartındakı tədarükçü: ")
        builder.Append(ReadText(row, "KartTedarukcu"))
        builder.Append(".")
        Return builder.ToString()
    End Function

    ''' <summary>
    ''' Count-based text only; a zero or negative count gives the "no difference" sentence.
    ''' </summary>
    Private Shared Function BuildDifferenceIntroText(detailCount As Integer) As String
        If detailCount <= 0 Then
            Return "Seçilən dövrdə alış qaiməsindəki firma ilə məhsul kartındakı tədarükçü arasında fərq tapılmadı."
        End If

        Return detailCount.ToString("n0") & " fərq tapıldı. Bu siyahı məhsul hansı firmadan alınıb və məhsul kartında hansı tədarükçü yazılıb sualının cavabını göstərir."
    End Function

    ''' <summary>
    ''' Modifies the table in place. It adds any missing column, names the table and fills blanks,
    ''' so later readers never meet a missing column or a null amount.
    ''' </summary>
    Private Shared Sub NormalizeReportTable(table As DataTable)
        table.TableName = "TedarukcuAlimSatis"
        EnsureColumn(table, "Sira", GetType(Integer))
        EnsureColumn(table, "idtedaukcu", GetType(Integer))
        EnsureColumn(table, "Tedarukcu", GetType(String))
        EnsureColumn(table, "AlinanMal", GetType(Decimal))
        EnsureColumn(table, "SatilanMalMayaDeyeri", GetType(Decimal))
        EnsureColumn(table, "QalanMalDeyeri", GetType(Decimal))
        EnsureColumn(table, "SonOdenis", GetType(Decimal))
        EnsureColumn(table, "OdenilecekMebleg", GetType(Decimal))
        EnsureColumn(table, "SonOdenisTarixi", GetType(Date))
        EnsureColumn(table, "OdenilenMebleg", GetType(Decimal))

        ' SonOdenisTarixi and the id columns are left null: a null date means "no payment" to
        ' BuildSummary.
        For Each row As DataRow In table.Rows
            If row.IsNull("Tedarukcu") OrElse String.IsNullOrWhiteSpace(Convert.ToString(row("Tedarukcu"))) Then
                row("Tedarukcu") = "(Adsız tədarükçü)"
            End If
            SetZeroIfNull(row, "AlinanMal")
            SetZeroIfNull(row, "SatilanMalMayaDeyeri")
            SetZeroIfNull(row, "QalanMalDeyeri")
            SetZeroIfNull(row, "SonOdenis")
            SetZeroIfNull(row, "OdenilecekMebleg")
            SetZeroIfNull(row, "OdenilenMebleg")
        Next
    End Sub

    ''' <summary>
    ''' In-place counterpart for the difference table. It also derives TarixAraligi from IlkTarix
    ''' and SonTarix on every row.
    ''' </summary>
    Private Shared Sub NormalizeDifferenceDetails(table As DataTable)
        table.TableName = "TedarukcuDifferenceDetails"
        EnsureColumn(table, "idmal", GetType(Integer))
        EnsureColumn(table, "MehsulAdi", GetType(String))
        EnsureColumn(table, "Barkod", GetType(String))
        EnsureColumn(table, "QaimeCari", GetType(String))
        EnsureColumn(table, "KartTedarukcu", GetType(String))
        EnsureColumn(table, "CariSayi", GetType(Integer))
        EnsureColumn(table, "QaimeSayi", GetType(Integer))
        EnsureColumn(table, "IlkTarix", GetType(Date))
        EnsureColumn(table, "SonTarix", GetType(Date))
        EnsureColumn(table, "TarixAraligi", GetType(String))
        EnsureColumn(table, "Miqdar", GetType(Decimal))
        EnsureColumn(table, "Deyer", GetType(Decimal))
        EnsureColumn(table, "FerqTipi", GetType(String))
        EnsureColumn(table, "Sebeb", GetType(String))

        For Each row As DataRow In table.Rows
            SetZeroIfNull(row, "idmal")
            SetTextIfNull(row, "MehsulAdi", "(adsız məhsul)")
            SetTextIfNull(row, "Barkod", "")
            SetTextIfNull(row, "QaimeCari", "(adsız firma)")
            SetTextIfNull(row, "KartTedarukcu", "təyin edilməyib")
            SetZeroIfNull(row, "CariSayi")
            SetZeroIfNull(row, "QaimeSayi")
            ' Overwritten each time the table is normalised, so it always follows the current
            ' IlkTarix and SonTarix.
            row("TarixAraligi") = BuildDateRangeText(row)
            SetZeroIfNull(row, "Miqdar")
            SetZeroIfNull(row, "Deyer")
            SetTextIfNull(row, "FerqTipi", "Kart-qaimə fərqi")
            SetTextIfNull(row, "Sebeb", "")
        Next
    End Sub

    ''' <summary>
    ''' Adds only; an existing column with another type is left as it is.
    ''' </summary>
    Private Shared Sub EnsureColumn(table As DataTable, columnName As String, columnType As Type)
        If Not table.Columns.Contains(columnName) Then
            table.Columns.Add(columnName, columnType)
        End If
    End Sub

    ''' <summary>
    ''' Writes a Decimal zero, and the column converts it to its own type, including the Integer
    ''' columns it is used on.
    ''' </summary>
    Private Shared Sub SetZeroIfNull(row As DataRow, columnName As String)
        If row.Table.Columns.Contains(columnName) AndAlso row.IsNull(columnName) Then
            row(columnName) = 0D
        End If
    End Sub

    ''' <summary>
    ''' Whitespace-only text is replaced too, not only null.
    ''' </summary>
    Private Shared Sub SetTextIfNull(row As DataRow, columnName As String, defaultValue As String)
        If row.Table.Columns.Contains(columnName) AndAlso (row.IsNull(columnName) OrElse String.IsNullOrWhiteSpace(Convert.ToString(row(columnName)))) Then
            row(columnName) = defaultValue
        End If
    End Sub

    ''' <summary>
    ''' Passes only the date part, or DBNull for Nothing, which the SQL reads as "no limit".
    ''' </summary>
    Private Shared Function SqlDateValue(value As Date?) As Object
        If value.HasValue Then
            Return value.Value.Date
        End If

        Return DBNull.Value
    End Function

    ''' <summary>
    ''' Treats a null row, a missing column or a null value as 0, so totals tolerate partial tables.
    ''' </summary>
    Private Shared Function ReadDecimal(row As DataRow, columnName As String) As Decimal
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return 0D
        End If

        Return Convert.ToDecimal(row(columnName))
    End Function

    ''' <summary>
    ''' Missing or null gives an empty string; other values are trimmed.
    ''' </summary>
    Private Shared Function ReadText(row As DataRow, columnName As String) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then
            Return String.Empty
        End If

        Return Convert.ToString(row(columnName)).Trim()
    End Function

    ''' <summary>
    ''' Formats the purchase span as dd.MM.yyyy, or as two such dates joined by " - ". When one end
    ''' is null, the other is used for both ends.
    ''' </summary>
    Private Shared Function BuildDateRangeText(row As DataRow) As String
        If row Is Nothing OrElse Not row.Table.Columns.Contains("IlkTarix") OrElse Not row.Table.Columns.Contains("SonTarix") Then
            Return String.Empty
        End If

        If row.IsNull("IlkTarix") AndAlso row.IsNull("SonTarix") Then
            Return String.Empty
        End If

        ' With only SonTarix present, firstDate takes SonTarix and lastDate then equals it, giving
        ' a single date.
        Dim firstDate = If(row.IsNull("IlkTarix"), Convert.ToDateTime(row("SonTarix")), Convert.ToDateTime(row("IlkTarix")))
        Dim lastDate = If(row.IsNull("SonTarix"), firstDate, Convert.ToDateTime(row("SonTarix")))

        ' Compares dates only, so purchases all on one day show one date instead of a range.
        If firstDate.Date = lastDate.Date Then
            Return firstDate.ToString("dd.MM.yyyy")
        End If

        Return firstDate.ToString("dd.MM.yyyy") & " - " & lastDate.ToString("dd.MM.yyyy")
    End Function

    ''' <summary>
    ''' Result object filled by BuildSummary; it holds totals, last-payment data and ready-made
    ''' texts.
    ''' </summary>
    Public Class Summary
        Public Property SupplierCount As Integer
        Public Property AlinanMalTotal As Decimal
        Public Property SatilanMalMayaDeyeriTotal As Decimal
        Public Property QalanMalDeyeriTotal As Decimal
        ''' <summary>
        ''' Summed from the SonOdenis column, which on the inline SQL path equals OdenilenMebleg, so
        ''' this matches OdenilenMeblegTotal there.
        ''' </summary>
        Public Property SonOdenisTotal As Decimal
        Public Property OdenilecekMeblegTotal As Decimal
        Public Property OdenilenMeblegTotal As Decimal
        Public Property LastPaymentDate As Date?
        Public Property LastPaymentAmount As Decimal
        Public Property LastPaymentSupplier As String = String.Empty
        Public Property StatusText As String = String.Empty
        Public Property ExplanationText As String = String.Empty
        Public Property MismatchWarningText As String = String.Empty
        Public Property DifferenceIntroText As String = String.Empty
        Public Property DifferenceDetailCount As Integer

        ''' <summary>
        ''' Used for display: a fixed message when no payment date was found, otherwise date,
        ''' supplier and amount joined by " - ".
        ''' </summary>
        Public ReadOnly Property LastPaymentText As String
            Get
                If Not LastPaymentDate.HasValue Then
                    Return "Ödəniş yoxdur"
                End If

                Return LastPaymentDate.Value.ToString("dd.MM.yyyy") & " - " & LastPaymentSupplier & " - " & LastPaymentAmount.ToString("n2")
            End Get
        End Property
    End Class
End Class
