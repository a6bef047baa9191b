Imports System.Data.SqlClient
Imports DorbeNia.datamagazaDataSetTableAdapters

''' <summary>
''' Each public method opens its own SqlConnection from GetConnStr, runs one query or stored
''' procedure, and maps the reader through the Nz helpers so that NULL columns become 0 or an empty
''' string. No connection or other state is kept between calls, which is what lets
''' GetTodaySnapshotAsync run several of these methods at the same time on the thread pool.
''' </summary>
Public Class DashboardService
    ''' <summary>
    ''' Sales and profit sums built by GetTotals from the pmenfeet_lifo rows whose idqaimetipi is 5.
    ''' </summary>
    Private Class TotalsResult
        Public Property SalesTotal As Decimal
        Public Property ProfitTotal As Decimal
    End Class

    ''' <summary>
    ''' Stock figures read from dbo.mehsul by GetStockSummarySafe. All three fields count only
    ''' products whose qalan is above zero.
    ''' </summary>
    Private Class StockResult
        Public Property StockPurchaseTotal As Decimal
        Public Property StockSalesTotal As Decimal
        Public Property StockProductCount As Integer
    End Class

    ''' <summary>
    ''' Counts Qaimeler rows of type 5 whose saat falls on a calendar day inside the range, with
    ''' both ends inclusive. Both saat and the parameters are cut to DATE, so the time parts of the
    ''' arguments are ignored. For example, dateFrom 10 March 18:00 and dateTo 10 March 09:00 still
    ''' cover the whole of 10 March.
    ''' </summary>
    Public Function GetCustomerCountInRange(dateFrom As Date, dateTo As Date) As Integer
        Dim connStr As String = GetConnStr()

        Using conn As New SqlConnection(connStr)
            Using cmd As New SqlCommand("
            SELECT COUNT(qm.id)
            FROM Qaimeler qm
            WHERE qm.idqaimetip = 5
              AND CAST(qm.saat AS DATE) BETWEEN @ilktarix AND @sontarix
        ", conn)

                cmd.CommandType = CommandType.Text
                cmd.Parameters.Add("@ilktarix", SqlDbType.Date).Value = dateFrom.Date
                cmd.Parameters.Add("@sontarix", SqlDbType.Date).Value = dateTo.Date

                conn.Open()
                Dim cnt As Object = cmd.ExecuteScalar()
                ' ExecuteScalar gives Nothing when no row comes back. Both that case and DBNull
                ' map to 0 rather than throwing in Convert.
                If cnt Is Nothing OrElse cnt Is DBNull.Value Then Return 0
                Return Convert.ToInt32(cnt)
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Sums miqdar over malhereket rows with idqaimetipi 5 whose tarix1 day lies in the inclusive
    ''' range. ISNULL in the query already turns an empty match into 0.
    ''' </summary>
    Public Function GetSoldQtyInRange(dateFrom As Date, dateTo As Date) As Decimal
        Dim connStr As String = GetConnStr()

        Using conn As New SqlConnection(connStr)
            Using cmd As New SqlCommand("
            SELECT ISNULL(SUM(mh.miqdar), 0)
            FROM malhereket mh
            WHERE mh.idqaimetipi = 5
              AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
        ", conn)

                cmd.CommandType = CommandType.Text
                cmd.Parameters.Add("@ilktarix", SqlDbType.Date).Value = dateFrom.Date
                cmd.Parameters.Add("@sontarix", SqlDbType.Date).Value = dateTo.Date

                conn.Open()
                Dim val As Object = cmd.ExecuteScalar()
                If val Is Nothing OrElse val Is DBNull.Value Then Return 0D
                Return Convert.ToDecimal(val)
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Runs dbo.pQaime_satis_hesabat with the full DateTime values, not cut to dates, so the caller
    ''' sets the exact time window. It reads only the first row of the result, filling the model
    ''' from column 0 onward. If the procedure returns no row, the model keeps its default values.
    ''' </summary>
    Public Function GetQaimeSatisHesabat(dateFrom As Date, dateTo As Date) As QaimeSatisHesabatModel
        Dim connStr As String = GetConnStr()
        Dim model As New QaimeSatisHesabatModel()

        Using conn As New SqlClient.SqlConnection(connStr)
            Using cmd As New SqlClient.SqlCommand("dbo.pQaime_satis_hesabat", conn)
                cmd.CommandType = CommandType.StoredProcedure
                cmd.Parameters.Add("@ilktarix", SqlDbType.DateTime).Value = dateFrom
                cmd.Parameters.Add("@sontarix", SqlDbType.DateTime).Value = dateTo

                conn.Open()
                Using rdr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                    If rdr.Read() Then
                        FillQaimeSatisCommon(model, rdr, 0)
                    End If
                End Using
            End Using
        End Using

        Return model
    End Function
    ''' <summary>
    ''' Unlike GetCustomerCountInRange, this compares saat as a full datetime, so the time parts of
    ''' the arguments matter. Passing 10 March 00:00 for both ends matches only documents stamped
    ''' exactly at that midnight.
    ''' </summary>
    Public Function GetTodayCustomerCount(dateFrom As Date, dateTo As Date) As Integer
        Dim connStr As String = GetConnStr()

        Using conn As New SqlClient.SqlConnection(connStr)
            Using cmd As New SqlClient.SqlCommand("
                SELECT COUNT(qm.id)
                FROM Qaimeler qm
                WHERE qm.idqaimetip = 5
                  AND CAST(qm.saat AS DATETIME) BETWEEN CAST(@ilktarix AS DATETIME) AND CAST(@sontarix AS DATETIME)
            ", conn)

                cmd.CommandType = CommandType.Text
                cmd.Parameters.Add("@ilktarix", SqlDbType.DateTime).Value = dateFrom
                cmd.Parameters.Add("@sontarix", SqlDbType.DateTime).Value = dateTo

                conn.Open()
                Dim v = cmd.ExecuteScalar()

                If v Is Nothing OrElse v Is DBNull.Value Then
                    Return 0
                End If

                Return Convert.ToInt32(v)
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Builds today's snapshot from five independent queries that start on the thread pool and are
    ''' awaited together. A failure in any of them faults the returned task, except the stock query,
    ''' which returns zeros on error.
    ''' </summary>
    Public Async Function GetTodaySnapshotAsync() As Task(Of DashboardSnapshot)

        Dim dateFrom = Date.Today
        Dim dateFrom_Yestarday = dateFrom.AddDays(-1)
        Dim todayStart = dateFrom
        ' Tomorrow's midnight less 3 ms is today's last datetime value (23:59:59.997), so the stored
        ' procedure's window covers the whole day and not the next midnight.
        Dim todayEnd = dateFrom.AddDays(1).AddMilliseconds(-3)
        Dim yestardayStart = dateFrom_Yestarday
        Dim yestardayEnd = dateFrom_Yestarday.AddDays(1).AddMilliseconds(-3)

        ' GetTotals receives the same date for both ends, one call per day. Only ProfitTotal from
        ' these results is used below.
        Dim t_Today = Task.Run(Function() GetTotals(dateFrom, dateFrom))
        Dim t_Yestarday = Task.Run(Function() GetTotals(dateFrom_Yestarday, dateFrom_Yestarday))

        ' Displayed sales come from the procedure's NetYekunMeblegToplam, not from GetTotals'
        ' SalesTotal, so the two sources in this class can give different sales figures for the
        ' same day.
        Dim t_Sales = Task.Run(Function() GetQaimeSatisHesabat(todayStart, todayEnd).NetYekunMeblegToplam)
        Dim t_Sales_Yestarday = Task.Run(Function() GetQaimeSatisHesabat(yestardayStart, yestardayEnd).NetYekunMeblegToplam)

        Dim t_Stock = Task.Run(Function() GetStockSummarySafe())

        ' Every task has finished once WhenAll completes, so the Result reads below return at once
        ' and do not block.
        Await Task.WhenAll(t_Today, t_Yestarday, t_Sales, t_Sales_Yestarday, t_Stock)

        Dim t = t_Today.Result
        Dim y = t_Yestarday.Result
        Dim sales = t_Sales.Result
        Dim sales_Yestarday = t_Sales_Yestarday.Result
        Dim s = t_Stock.Result
        ' DeadStockCount and NegativeStockCount are set to 0 and StockValueVsYesterdayPct to
        ' Nothing here; GetStockAlerts computes the stock alert counts separately. The percentages
        ' compare yesterday with today, so sales of 200 yesterday and 250 today give 25.
        Return New DashboardSnapshot() With {
            .DateFrom = dateFrom,
            .DateTo = dateFrom,
            .SalesTotal = sales,
            .ProfitTotal = t.ProfitTotal,
            .SalesVsYesterdayPct = CalcPctDiff(sales_Yestarday, sales),
            .ProfitVsYesterdayPct = CalcPctDiff(y.ProfitTotal, t.ProfitTotal),
            .StockPurchaseTotal = s.StockPurchaseTotal,
            .StockSalesTotal = s.StockSalesTotal,
            .StockProductCount = s.StockProductCount,
            .DeadStockCount = 0,
            .StockValueVsYesterdayPct = Nothing,
            .NegativeStockCount = 0
        }
    End Function

    ''' <summary>
    ''' Returns the Kar-Zarar sum of the type 5 rows that GetTotals finds for the range.
    ''' </summary>
    Public Function GetProfitTotal(dateFrom As Date, dateTo As Date) As Decimal
        Dim t = GetTotals(dateFrom, dateTo)
        Return t.ProfitTotal
    End Function

    ''' <summary>
    ''' Ranks products by summed line profit, miqdar × ((qiymet − endirimmebleg) − menfetqiymet),
    ''' highest first, and keeps topN rows. For example, 3 units at qiymet 10 with endirimmebleg 1
    ''' and menfetqiymet 6 give 3 × (9 − 6) = 9. Rows are grouped by product name, so products that
    ''' share a name merge into one row.
    ''' </summary>
    Public Function GetTopProfitProducts(dateFrom As Date, dateTo As Date, topN As Integer) As List(Of ProductStatModel)
        ' A zero or negative topN falls back to 2.
        If topN <= 0 Then topN = 2

        Dim connStr As String = GetConnStr()
        Dim list As New List(Of ProductStatModel)()

        Dim sql As String = "
            SELECT TOP (@topN)
                   me.mehsul,
                   SUM(mh.miqdar * ((mh.qiymet - mh.endirimmebleg) - mh.menfetqiymet)) AS ProfitTotal
            FROM malhereket mh
            INNER JOIN mehsul me ON me.id = mh.idmal
            WHERE mh.idqaimetipi = 5
              AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
            GROUP BY me.mehsul
            ORDER BY ProfitTotal DESC;
        "

        Using conn As New SqlClient.SqlConnection(connStr)
            Using cmd As New SqlClient.SqlCommand(sql, conn)
                cmd.CommandType = CommandType.Text
                cmd.Parameters.Add("@topN", SqlDbType.Int).Value = topN
                ' SqlDbType.Date drops the time part, which matches the CAST of tarix1 to DATE, so
                ' both ends of the range are whole days.
                cmd.Parameters.Add("@ilktarix", SqlDbType.Date).Value = dateFrom
                cmd.Parameters.Add("@sontarix", SqlDbType.Date).Value = dateTo

                conn.Open()
                Using rdr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        ' A product whose lines all gave NULL profit arrives with a NULL sum and
                        ' is stored as 0.
                        list.Add(New ProductStatModel() With {
                            .Mehsul = NzStr(rdr, 0),
                            .Value = If(rdr.IsDBNull(1), 0D, Convert.ToDecimal(rdr.GetValue(1)))
                        })
                    End While
                End Using
            End Using
        End Using

        Return list
    End Function

    ''' <summary>
    ''' Lists products by summed miqdar over type 5 lines, lowest first. The HAVING clause drops
    ''' totals of zero or below, so with totals A=1, B=4 and C=0 the result is A then B. Equal
    ''' totals have no tie-breaker, so their order depends on the server.
    ''' </summary>
    Public Function GetWeakSoldProducts(dateFrom As Date, dateTo As Date, topN As Integer) As List(Of ProductStatModel)
        If topN <= 0 Then topN = 2

        Dim connStr As String = GetConnStr()
        Dim list As New List(Of ProductStatModel)()

        Dim sql As String = "
            SELECT TOP (@topN)
                   me.mehsul,
                   SUM(mh.miqdar) AS QtyTotal
            FROM malhereket mh
            INNER JOIN mehsul me ON me.id = mh.idmal
            WHERE mh.idqaimetipi = 5
              AND CAST(mh.tarix1 AS DATE) BETWEEN @ilktarix AND @sontarix
            GROUP BY me.mehsul
            HAVING SUM(mh.miqdar) > 0
            ORDER BY QtyTotal ASC;
        "

        Using conn As New SqlClient.SqlConnection(connStr)
            Using cmd As New SqlClient.SqlCommand(sql, conn)
                cmd.CommandType = CommandType.Text
                cmd.Parameters.Add("@topN", SqlDbType.Int).Value = topN
                cmd.Parameters.Add("@ilktarix", SqlDbType.Date).Value = dateFrom
                cmd.Parameters.Add("@sontarix", SqlDbType.Date).Value = dateTo

                conn.Open()
                Using rdr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        list.Add(New ProductStatModel() With {
                            .Mehsul = NzStr(rdr, 0),
                            .Value = If(rdr.IsDBNull(1), 0D, Convert.ToDecimal(rdr.GetValue(1)))
                        })
                    End While
                End Using
            End Using
        End Using

        Return list
    End Function

    ''' <summary>
    ''' Returns exactly dayCount points, oldest first, ending on the day of dateTo. A day with no
    ''' documents appears with 0. A zero or negative dayCount becomes 7.
    ''' </summary>
    Public Function GetDailySales(dateTo As Date, dayCount As Integer) As List(Of DailySalesPoint)
        If dayCount <= 0 Then dayCount = 7

        Dim endDate = dateTo.Date
        ' Going back dayCount − 1 days keeps endDate inside the range. For example, dateTo 10
        ' March with 7 days starts on 4 March, and dayCount 1 gives only that single day.
        Dim startDate = endDate.AddDays(-(dayCount - 1))

        Dim dataByDate As New Dictionary(Of Date, Decimal)()

        Using conn As New SqlConnection(GetConnStr())
            ' Per day, type 5 totals are added and type 6 totals subtracted, so 500 of type 5 and
            ' 120 of type 6 give 380. The day is taken from tarix1, while the customer counts use
            ' saat.
            Using cmd As New SqlCommand("
            SELECT CAST(qm.tarix1 AS date) AS SaleDate,
                   CAST(ISNULL(SUM(CASE
                       WHEN qm.idqaimetip = 5 THEN ISNULL(qm.yekunmebleg, 0)
                       WHEN qm.idqaimetip = 6 THEN -ISNULL(qm.yekunmebleg, 0)
                       ELSE 0 END), 0) AS decimal(18,2)) AS NetSales
            FROM dbo.Qaimeler qm
            WHERE qm.idqaimetip IN (5, 6)
              AND CAST(qm.tarix1 AS date) BETWEEN @firstDate AND @lastDate
            GROUP BY CAST(qm.tarix1 AS date);", conn)

                cmd.Parameters.Add("@firstDate", SqlDbType.Date).Value = startDate
                cmd.Parameters.Add("@lastDate", SqlDbType.Date).Value = endDate

                conn.Open()
                Using rdr As SqlDataReader = cmd.ExecuteReader()
                    While rdr.Read()
                        ' Keys are cut to .Date so they match the midnight-based saleDate values
                        ' used in the fill loop below.
                        dataByDate(Convert.ToDateTime(rdr.GetValue(0)).Date) = NzDec(rdr, 1)
                    End While
                End Using
            End Using
        End Using

        Dim result As New List(Of DailySalesPoint)()
        ' One point is added for every day in the range. Dates missing from the query result get
        ' 0.
        For i As Integer = 0 To dayCount - 1
            Dim saleDate = startDate.AddDays(i)
            result.Add(New DailySalesPoint With {
            .SaleDate = saleDate,
            .Amount = If(dataByDate.ContainsKey(saleDate), dataByDate(saleDate), 0D)
        })
        Next

        Return result
    End Function

    ''' <summary>
    ''' Returns three counts from one row. NegativeCount is products whose qalan is below zero, with
    ''' NULL treated as 0. DeadCount is products that have giren on type 1 or 13 movements and no
    ''' cixan at all, over all dates. DecliningCount is products whose cixan exceeded giren within
    ''' the seven days ending on referenceDate. Only this last count depends on referenceDate.
    ''' </summary>
    Public Function GetStockAlerts(referenceDate As Date) As DashboardStockAlertsModel
        Using conn As New SqlConnection(GetConnStr())
            Using cmd As New SqlCommand("
            SELECT
                (SELECT COUNT(*)
                 FROM dbo.mehsul m
                 WHERE ISNULL(m.qalan, 0) < 0) AS NegativeCount,

                (SELECT COUNT(*)
                 FROM (
                    SELECT mh.idmal
                    FROM dbo.malhereket mh
                    GROUP BY mh.idmal
                    HAVING SUM(CASE WHEN mh.idqaimetipi IN (1, 13)
                                    THEN ISNULL(mh.giren, 0) ELSE 0 END) > 0
                       AND SUM(ISNULL(mh.cixan, 0)) = 0
                 ) deadProducts) AS DeadCount,

                (SELECT COUNT(*)
                 FROM (
                    SELECT mh.idmal
                    FROM dbo.malhereket mh
                    WHERE CAST(mh.tarix1 AS date) BETWEEN @firstDate AND @lastDate
                    GROUP BY mh.idmal
                    HAVING SUM(ISNULL(mh.cixan, 0)) > SUM(ISNULL(mh.giren, 0))
                 ) decliningProducts) AS DecliningCount;", conn)

                ' Six days back plus the reference day gives an inclusive seven-day window, so a
                ' reference of 10 March covers 4 to 10 March.
                cmd.Parameters.Add("@firstDate", SqlDbType.Date).Value = referenceDate.Date.AddDays(-6)
                cmd.Parameters.Add("@lastDate", SqlDbType.Date).Value = referenceDate.Date

                conn.Open()
                Using rdr As SqlDataReader = cmd.ExecuteReader()
                    If rdr.Read() Then
                        Return New DashboardStockAlertsModel With {
                        .NegativeStockCount = NzInt(rdr, 0),
                        .DeadStockCount = NzInt(rdr, 1),
                        .DecliningStockCount = NzInt(rdr, 2)
                    }
                    End If
                End Using
            End Using
        End Using

        ' Reached when the reader has no row; the model's default counts are returned then.
        Return New DashboardStockAlertsModel()
    End Function

    ''' <summary>
    ''' Best sellers by quantity, largest quantity first.
    ''' </summary>
    Public Function GetTopSoldProductSales(dateFrom As Date, dateTo As Date, topN As Integer) As List(Of DashboardProductSalesModel)
        Return GetSoldProductSales(dateFrom, dateTo, topN, True)
    End Function

    ''' <summary>
    ''' Weakest sellers by quantity, smallest positive quantity first.
    ''' </summary>
    Public Function GetWeakSoldProductSales(dateFrom As Date, dateTo As Date, topN As Integer) As List(Of DashboardProductSalesModel)
        Return GetSoldProductSales(dateFrom, dateTo, topN, False)
    End Function

    ''' <summary>
    ''' Holds the shared query for both public wrappers. The only text spliced into the SQL is one
    ''' of the two fixed words chosen by descending. Amount is miqdar × (qiymet − endirimmebleg),
    ''' with NULLs read as 0. Grouping by id and name keeps products with the same name apart, and
    ''' equal quantities are ordered by name. For example, 2 units at qiymet 5 with endirimmebleg 1
    ''' give quantity 2 and amount 8.
    ''' </summary>
    Private Function GetSoldProductSales(dateFrom As Date, dateTo As Date, topN As Integer, descending As Boolean) As List(Of DashboardProductSalesModel)
        ' The fallback here is 5, while GetTopProfitProducts and GetWeakSoldProducts use 2.
        If topN <= 0 Then topN = 5

        Dim result As New List(Of DashboardProductSalesModel)()
        Dim order = If(descending, "DESC", "ASC")

        Dim sql As String = "
            SELECT TOP (@topN)
                   me.mehsul,
                   CAST(SUM(ISNULL(mh.miqdar, 0)) AS decimal(18,3)) AS QtyTotal,
                   CAST(SUM(ISNULL(mh.miqdar, 0) *
                       (ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0))) AS decimal(18,2)) AS AmountTotal
            FROM dbo.malhereket mh
            INNER JOIN dbo.mehsul me ON me.id = mh.idmal
            WHERE mh.idqaimetipi = 5
              AND CAST(mh.tarix1 AS date) BETWEEN @firstDate AND @lastDate
            GROUP BY me.id, me.mehsul
            HAVING SUM(ISNULL(mh.miqdar, 0)) > 0
            ORDER BY QtyTotal " & order & ", me.mehsul ASC;"

        Using conn As New SqlConnection(GetConnStr()),
          cmd As New SqlCommand(sql, conn)

            cmd.Parameters.Add("@topN", SqlDbType.Int).Value = topN
            cmd.Parameters.Add("@firstDate", SqlDbType.Date).Value = dateFrom.Date
            cmd.Parameters.Add("@lastDate", SqlDbType.Date).Value = dateTo.Date

            conn.Open()
            Using rdr = cmd.ExecuteReader()
                While rdr.Read()
                    result.Add(New DashboardProductSalesModel With {
                        .Mehsul = NzStr(rdr, 0),
                        .Quantity = NzDec(rdr, 1),
                        .Amount = NzDec(rdr, 2)
                    })
                End While
            End Using
        End Using

        Return result
    End Function


    ''' <summary>
    ''' Without a range, the newest documents of the listed types across all dates are returned.
    ''' </summary>
    Public Function GetRecentOperations(topN As Integer) As List(Of DashboardRecentOperationModel)
        Return GetRecentOperationsInternal(Nothing, Nothing, topN)
    End Function

    ''' <summary>
    ''' Throws before querying when the range is reversed. Equal dates are allowed, but the query
    ''' compares full datetimes, so passing the same midnight twice matches only documents stamped
    ''' at exactly that moment.
    ''' </summary>
    Public Function GetRecentOperations(dateFrom As Date, dateTo As Date, topN As Integer) As List(Of DashboardRecentOperationModel)
        If dateFrom > dateTo Then
            Throw New InvalidOperationException("Başlanğıc tarix son tarixdən böyük ola bilməz.")
        End If

        Return GetRecentOperationsInternal(dateFrom, dateTo, topN)
    End Function

    ''' <summary>
    ''' Lists the latest documents of types 1, 2, 5, 6, 15 and 16, newest first, with id descending
    ''' breaking ties. Ordering uses saat, or tarix1 when saat is NULL. A type missing from
    ''' Qaimetipler gets the fixed fallback name, and an empty or NULL qaimeno is replaced by the
    ''' document id.
    ''' </summary>
    Private Function GetRecentOperationsInternal(dateFrom As Date?, dateTo As Date?, topN As Integer) As List(Of DashboardRecentOperationModel)
        If topN <= 0 Then topN = 5

        Dim result As New List(Of DashboardRecentOperationModel)()
        ' The filter text is fixed and is added under the same condition that adds the two
        ' parameters below, so the SQL never references a parameter that was not supplied.
        Dim rangeFilter = If(dateFrom.HasValue AndAlso dateTo.HasValue,
                             " AND COALESCE(qm.saat, CAST(qm.tarix1 AS datetime)) BETWEEN @firstDate AND @lastDate ",
                             String.Empty)

        Dim sql As String = "
            SELECT TOP (@topN)
                   qm.tarix1,
                   qm.saat,
                   ISNULL(qt.qaimetipi, N'Əməliyyat') AS OperationName,
                   COALESCE(NULLIF(qm.qaimeno, N''), CONVERT(nvarchar(50), qm.id)) AS DocumentNo,
                   ISNULL(qm.yekunmebleg, 0) AS Amount,
                   qm.idqaimetip
            FROM dbo.Qaimeler qm
            LEFT JOIN dbo.Qaimetipler qt ON qt.id = qm.idqaimetip
            WHERE qm.idqaimetip IN (1, 2, 5, 6, 15, 16)
            " & rangeFilter & "
            ORDER BY COALESCE(qm.saat, CAST(qm.tarix1 AS datetime)) DESC, qm.id DESC;"

        Using conn As New SqlConnection(GetConnStr()),
              cmd As New SqlCommand(sql, conn)

            cmd.Parameters.Add("@topN", SqlDbType.Int).Value = topN
            If dateFrom.HasValue AndAlso dateTo.HasValue Then
                cmd.Parameters.Add("@firstDate", SqlDbType.DateTime).Value = dateFrom.Value
                cmd.Parameters.Add("@lastDate", SqlDbType.DateTime).Value = dateTo.Value
            End If

            conn.Open()
            Using rdr As SqlDataReader = cmd.ExecuteReader()
                While rdr.Read()
                    Dim typeId As Integer = NzInt(rdr, 5)
                    Dim amount As Decimal = NzDec(rdr, 4)

                    ' Only types 5 and 15 are flagged positive. Amount keeps the value stored in
                    ' yekunmebleg, with its sign unchanged.
                    Dim isPositive As Boolean = (typeId = 5 OrElse typeId = 15)

                    ' The description joins the operation name and the document number, so a name
                    ' X with number 42 becomes "X · № 42".
                    result.Add(New DashboardRecentOperationModel With {
                        .OccurredAt = CombineDateAndTime(rdr.GetValue(0), If(rdr.IsDBNull(1), Nothing, rdr.GetValue(1))),
                        .Description = $"{NzStr(rdr, 2)} · № {NzStr(rdr, 3)}",
                        .Amount = amount,
                        .IsPositive = isPositive
                    })
                End While
            End Using
        End Using

        Return result
    End Function

    ''' <summary>
    ''' Returns the procedure's NetYekunMeblegToplam for the given window, or 0 when no model comes
    ''' back.
    ''' </summary>
    Private Function GetSalesTotalFromQaime(dateFrom As Date, dateTo As Date) As Decimal

        Dim model = GetQaimeSatisHesabat(dateFrom, dateTo)

        If model Is Nothing Then
            Return 0
        End If

        Return model.NetYekunMeblegToplam
    End Function

    ''' <summary>
    ''' Fills pmenfeet_lifo through the typed adapter for the two dates, then sums Satış Toplam and
    ''' Kar-Zarar over rows whose idqaimetipi is 5. NULL cells add nothing, and a row with a NULL
    ''' type is read as code 0 and skipped. The adapter uses its own configured connection.
    ''' </summary>
    Private Function GetTotals(dateFrom As Date, dateTo As Date) As TotalsResult

        Dim pmenfeet_liFOData As New datamagazaDataSet()
        Dim pmenfeet_liFOTa As New pmenfeet_lifoTableAdapter()

        pmenfeet_liFOTa.Fill(pmenfeet_liFOData.pmenfeet_lifo, dateFrom, dateTo)

        Dim totalSales As Decimal = 0D
        Dim totalProfit As Decimal = 0D

        ' Columns are read by name with IsNull checks instead of through typed properties, so
        ' DBNull cells are skipped rather than raising an exception.
        For Each row As datamagazaDataSet.pmenfeet_lifoRow In pmenfeet_liFOData.pmenfeet_lifo.Rows

            Dim operationCode As Integer = 0
            If Not row.IsNull("idqaimetipi") Then
                operationCode = Convert.ToInt32(row("idqaimetipi"))
            End If

            If operationCode <> 5 Then
                Continue For
            End If

            If Not row.IsNull("Satış Toplam") Then
                totalSales += Convert.ToDecimal(row("Satış Toplam"))
            End If

            If Not row.IsNull("Kar-Zarar") Then
                totalProfit += Convert.ToDecimal(row("Kar-Zarar"))
            End If

        Next

        Return New TotalsResult() With {
            .SalesTotal = totalSales,
            .ProfitTotal = totalProfit
        }

    End Function

    ''' <summary>
    ''' Any exception during the query returns all zeros, so the snapshot shows empty stock instead
    ''' of failing. The totals are qalan × aqiymet and qalan × sqiymet over products with qalan
    ''' above zero. For example, qalan 4 with aqiymet 2.5 and sqiymet 3 adds 10 and 12, while a
    ''' product with qalan −2 adds nothing and is not counted.
    ''' </summary>
    Private Function GetStockSummarySafe() As StockResult
        Try
            Dim connStr As String = GetConnStr()
            Dim result As New StockResult() With {
                .StockPurchaseTotal = 0D,
                .StockSalesTotal = 0D,
                .StockProductCount = 0
            }

            Dim sql As String =
            "
            SELECT
                CAST(ISNULL(SUM(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) * ISNULL(aqiymet, 0) ELSE 0 END), 0) AS decimal(18,2)) AS qalan_alis_toplami,
                CAST(ISNULL(SUM(CASE WHEN ISNULL(qalan, 0) > 0 THEN ISNULL(qalan, 0) * ISNULL(sqiymet, 0) ELSE 0 END), 0) AS decimal(18,2)) AS qalan_satis_toplami,
                ISNULL(SUM(CASE WHEN ISNULL(qalan, 0) > 0 THEN 1 ELSE 0 END), 0) AS cesid_sayi
            FROM dbo.mehsul;
            "

            Using conn As New SqlConnection(connStr),
                cmd As New SqlCommand(sql, conn)

                cmd.CommandType = CommandType.Text

                conn.Open()
                Using rdr As SqlDataReader = cmd.ExecuteReader()
                    If rdr.Read() Then
                        result.StockPurchaseTotal = NzDec(rdr, 0)
                        result.StockSalesTotal = NzDec(rdr, 1)
                        result.StockProductCount = NzInt(rdr, 2)
                    End If
                End Using
            End Using

            Return result

        Catch
            Return New StockResult() With {
                .StockPurchaseTotal = 0D,
                .StockSalesTotal = 0D,
                .StockProductCount = 0
            }
        End Try
    End Function

    ''' <summary>
    ''' Returns the percentage change from oldValue to newValue, so 200 to 250 gives 25 and 200 to
    ''' 150 gives −25. When oldValue is 0, there is no base to divide by: 0 to 0 gives 0, and 0 to
    ''' any other value gives Nothing. A negative base flips the sign, so −100 to −50 gives −50.
    ''' </summary>
    Private Function CalcPctDiff(oldValue As Decimal, newValue As Decimal) As Decimal?
        If oldValue = 0D Then
            If newValue = 0D Then
                Return 0D
            Else
                Return Nothing
            End If
        End If

        Return ((newValue - oldValue) / oldValue) * 100D
    End Function

    ''' <summary>
    ''' Maps 16 consecutive reader columns, starting at baseIndex, in a fixed order: four totals,
    ''' four Iade totals, then eight Net totals. The procedure's column order must match this order
    ''' exactly. baseIndex lets the same mapping read a block that starts further along the row.
    ''' </summary>
    Private Sub FillQaimeSatisCommon(target As QaimeSatisHesabatModel,
                                     rdr As SqlDataReader,
                                     baseIndex As Integer)

        target.MeblegToplam = NzDec(rdr, baseIndex + 0)
        target.EndirimToplam = NzDec(rdr, baseIndex + 1)
        target.EDVToplam = NzDec(rdr, baseIndex + 2)
        target.YekunMeblegToplam = NzDec(rdr, baseIndex + 3)

        target.IadeMeblegToplam = NzDec(rdr, baseIndex + 4)
        target.IadeEndirimToplam = NzDec(rdr, baseIndex + 5)
        target.IadeEDVToplam = NzDec(rdr, baseIndex + 6)
        target.IadeYekunMeblegToplam = NzDec(rdr, baseIndex + 7)

        target.NetMeblegToplam = NzDec(rdr, baseIndex + 8)
        target.NetKartToplam = NzDec(rdr, baseIndex + 9)
        target.NetKreditToplam = NzDec(rdr, baseIndex + 10)
        target.NetNagdToplam = NzDec(rdr, baseIndex + 11)
        target.NetBonusToplam = NzDec(rdr, baseIndex + 12)
        target.NetEndirimToplam = NzDec(rdr, baseIndex + 13)
        target.NetEDVToplam = NzDec(rdr, baseIndex + 14)
        target.NetYekunMeblegToplam = NzDec(rdr, baseIndex + 15)
    End Sub

    ''' <summary>
    ''' Applies the same column mapping to QaimeSatisHesabatIstifadeciModel. Any change to the
    ''' column order has to be made in both overloads.
    ''' </summary>
    Private Sub FillQaimeSatisCommon(target As QaimeSatisHesabatIstifadeciModel,
                                 rdr As SqlClient.SqlDataReader,
                                 baseIndex As Integer)

        target.MeblegToplam = NzDec(rdr, baseIndex + 0)
        target.EndirimToplam = NzDec(rdr, baseIndex + 1)
        target.EDVToplam = NzDec(rdr, baseIndex + 2)
        target.YekunMeblegToplam = NzDec(rdr, baseIndex + 3)

        target.IadeMeblegToplam = NzDec(rdr, baseIndex + 4)
        target.IadeEndirimToplam = NzDec(rdr, baseIndex + 5)
        target.IadeEDVToplam = NzDec(rdr, baseIndex + 6)
        target.IadeYekunMeblegToplam = NzDec(rdr, baseIndex + 7)

        target.NetMeblegToplam = NzDec(rdr, baseIndex + 8)
        target.NetKartToplam = NzDec(rdr, baseIndex + 9)
        target.NetKreditToplam = NzDec(rdr, baseIndex + 10)
        target.NetNagdToplam = NzDec(rdr, baseIndex + 11)
        target.NetBonusToplam = NzDec(rdr, baseIndex + 12)
        target.NetEndirimToplam = NzDec(rdr, baseIndex + 13)
        target.NetEDVToplam = NzDec(rdr, baseIndex + 14)
        target.NetYekunMeblegToplam = NzDec(rdr, baseIndex + 15)
    End Sub

    ''' <summary>
    ''' Builds a typed table adapter only to read its connection string, so every query here targets
    ''' the database the dataset is configured for. The adapter itself is never opened.
    ''' </summary>
    Private Function GetConnStr() As String
        Dim ta As New pmenfeet_lifoTableAdapter()
        Return ta.Connection.ConnectionString
    End Function

    ''' <summary>
    ''' Returns 0 for a NULL column. Otherwise Convert accepts any numeric provider type the column
    ''' returns.
    ''' </summary>
    Private Function NzDec(rdr As SqlDataReader, index As Integer) As Decimal
        If rdr.IsDBNull(index) Then Return 0D
        Return Convert.ToDecimal(rdr.GetValue(index))
    End Function

    ''' <summary>
    ''' Returns 0 for a NULL column. Otherwise the value goes through Convert.ToInt32, which accepts
    ''' the int that COUNT returns.
    ''' </summary>
    Private Function NzInt(rdr As SqlDataReader, index As Integer) As Integer
        If rdr.IsDBNull(index) Then Return 0
        Return Convert.ToInt32(rdr.GetValue(index))
    End Function

    ''' <summary>
    ''' Returns an empty string for a NULL column, so descriptions and product names never contain
    ''' Nothing.
    ''' </summary>
    Private Function NzStr(rdr As SqlDataReader, index As Integer) As String
        If rdr.IsDBNull(index) Then Return String.Empty
        Return Convert.ToString(rdr.GetValue(index))
    End Function

    ''' <summary>
    ''' Builds a timestamp from tarix1 and saat. The date goes through a string and Date.TryParse
    ''' using the current culture, and a NULL date leaves today. A TimeSpan time, as a SQL time
    ''' column gives, is added to that day's midnight. Any other time value is parsed and only its
    ''' time of day is used, so a saat of 14:35 on any date, with a tarix1 of 10 March, gives 10
    ''' March 14:35.
    ''' </summary>
    Private Function CombineDateAndTime(dateValue As Object, timeValue As Object) As Date
        Dim baseDate As Date = Date.Today

        If dateValue IsNot Nothing AndAlso dateValue IsNot DBNull.Value Then
            Date.TryParse(Convert.ToString(dateValue), baseDate)
        End If

        If timeValue Is Nothing OrElse timeValue Is DBNull.Value Then
            Return baseDate
        End If

        If TypeOf timeValue Is TimeSpan Then
            Return baseDate.Date.Add(DirectCast(timeValue, TimeSpan))
        End If

        Dim parsed As Date
        If Date.TryParse(Convert.ToString(timeValue), parsed) Then
            Return baseDate.Date.Add(parsed.TimeOfDay)
        End If

        ' A time value that cannot be parsed leaves baseDate unchanged.
        Return baseDate
    End Function
End Class
