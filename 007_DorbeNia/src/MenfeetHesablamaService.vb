Imports System.Data
Imports System.Data.SqlClient

''' <summary>
''' Loads per-movement profit rows from stored procedures for a date range, optionally filtered to
''' one customer, and either streams them straight into totals (LoadSummary) or copies them into a
''' grid table whose derived sales column and boolean insight columns feed BuildResult.
''' BuildGridTable must run before BuildResult, because BuildResult reads the insight and
''' SatisToplam columns that BuildGridTable adds, and a missing column simply reads as False or
''' zero. Sale rows whose recorded pre-sale purchase price is above the net sale price become price
''' warnings, and one batched query fills in their current stock card price.
''' UpdatePurchasePricesFromStock takes such warnings back, drops duplicates and rewrites the
''' matching movement rows in one transaction that is rolled back on any error.
''' </summary>
Public Class MenfeetHesablamaService
    ''' <summary>
    ''' Caps on how many distinct products ApplyProductInsights flags as top or weak; each cap
    ''' applies to products, not to rows.
    ''' </summary>
    Public Const TopProfitProductLimit As Integer = 20
    Public Const WeakProfitProductLimit As Integer = 5

    ''' <summary>
    ''' Compared with the idqaimetipi column: the sale ids drive product insights and price
    ''' warnings, and the return ids drive the return counts and totals.
    ''' </summary>
    Private Const CashSaleMovementTypeId As Integer = 5
    Private Const InvoiceSaleMovementTypeId As Integer = 15
    Private Const CashReturnMovementTypeId As Integer = 6
    Private Const InvoiceReturnMovementTypeId As Integer = 16

    ''' <summary>
    ''' BuildGridTable adds these columns to the grid table, and BuildResult and
    ''' CountDistinctFlaggedProducts read them back.
    ''' </summary>
    Private Const InsightTopProfitColumn As String = "InsightTopProfit"
    Private Const InsightWeakProfitColumn As String = "InsightWeakProfit"
    Private Const InsightReturnColumn As String = "InsightReturn"

    ''' <summary>
    ''' Per-product totals built only from sale rows, used to rank products for the insight flags.
    ''' </summary>
    Private Class ProductProfitStat
        Public Property IdMal As Integer
        Public Property SalesTotal As Decimal
        Public Property PurchaseTotal As Decimal
        Public Property ProfitTotal As Decimal

        Public ReadOnly Property ProfitPercent As Decimal
            Get
                ' With a zero purchase total, a positive profit sorts as Decimal.MaxValue so the
                ' product ranks last among weak candidates, while zero or negative profit is
                ' returned as is and ranks early. Otherwise profit 50 on purchase 200 gives 25.
                If PurchaseTotal = 0 Then
                    Return If(ProfitTotal > 0, Decimal.MaxValue, ProfitTotal)
                End If
                Return ProfitTotal * 100D / PurchaseTotal
            End Get
        End Property

        ''' <summary>
        ''' Missing or null cells count as zero through GetDecimal, and SatisToplam is present only
        ''' after BuildGridTable has added it.
        ''' </summary>
        Public Shared Function FromRows(idMal As Integer, rows As IEnumerable(Of DataRow)) As ProductProfitStat
            Return New ProductProfitStat With {
                .IdMal = idMal,
                .SalesTotal = rows.Sum(Function(row) GetDecimal(row, "SatisToplam")),
                .PurchaseTotal = rows.Sum(Function(row) GetDecimal(row, "Satis Oncesi Alis Tutar")),
                .ProfitTotal = rows.Sum(Function(row) GetDecimal(row, "Kar-Zarar"))
            }
        End Function
    End Class

    ''' <summary>
    ''' Raw rows pass through BuildGridTable, which adds the derived columns and flags, and then
    ''' through BuildResult, which sums totals and collects warnings.
    ''' </summary>
    Public Function Load(dateFrom As Date, dateTo As Date) As MenfeetHesablamaResult
        Return BuildResult(BuildGridTable(LoadProfitRows("dbo.pmenfeet_lifo", dateFrom, dateTo)))
    End Function

    ''' <summary>
    ''' Streams the rows without keeping them, so the returned Rows table stays empty and no
    ''' warnings or product insight counts are produced.
    ''' </summary>
    Public Function LoadSummary(dateFrom As Date, dateTo As Date) As MenfeetHesablamaResult
        Return LoadProfitSummaryRows("dbo.pmenfeet_lifo", dateFrom, dateTo)
    End Function

    Public Function LoadByCustomer(dateFrom As Date, dateTo As Date, customerId As Integer) As MenfeetHesablamaResult
        Return BuildResult(BuildGridTable(LoadProfitRows("dbo.pmenfeet_lifo_idcari", dateFrom, dateTo, customerId)))
    End Function

    Private Shared Function LoadProfitSummaryRows(procedureName As String, dateFrom As Date, dateTo As Date,
                                                  Optional customerId As Integer = 0) As MenfeetHesablamaResult
        ' Only the totals are filled here; Rows is an empty named table and PriceWarnings stays
        ' empty.
        Dim result As New MenfeetHesablamaResult With {
            .Rows = New DataTable("MenfeetSummary"),
            .PriceWarnings = New List(Of MenfeetPriceWarning)()
        }

        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlCommand(procedureName, connection)
                command.CommandType = CommandType.StoredProcedure
                command.CommandTimeout = 300
                command.Parameters.Add("@ilktarix", SqlDbType.Date).Value = dateFrom.Date
                command.Parameters.Add("@sontarix", SqlDbType.Date).Value = dateTo.Date
                ' The customer parameter is sent only for a positive id, so zero or a negative id
                ' calls the procedure with the two dates alone.
                If customerId > 0 Then command.Parameters.Add("@idcari", SqlDbType.Int).Value = customerId

                connection.Open()
                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        Dim quantity As Decimal = ReadDecimal(reader, "Giren-Cixan")
                        ' Computed as net price times quantity, the same formula BuildGridTable
                        ' uses for SatisToplam, so both paths give the same sales total; for
                        ' example 12.50 times 4 gives 50, and the sign follows the stored
                        ' quantity.
                        Dim salesTotal As Decimal = ReadDecimal(reader, "Net Qiymet") * quantity
                        Dim purchaseTotal As Decimal = ReadDecimal(reader, "Satis Oncesi Alis Tutar")
                        Dim profitTotal As Decimal = ReadDecimal(reader, "Kar-Zarar")
                        Dim movementType As Integer = ReadInt(reader, "idqaimetipi")

                        result.RowCount += 1
                        ' Quantities are summed as magnitudes, while the money totals keep their
                        ' signs.
                        result.SoldQuantity += Math.Abs(quantity)
                        result.SalesTotal += salesTotal
                        result.PurchaseTotal += purchaseTotal
                        result.ProfitTotal += profitTotal

                        ' Return rows still count in the grand totals above; here they are also
                        ' counted apart, with the magnitude of their sales value.
                        If movementType = CashReturnMovementTypeId OrElse movementType = InvoiceReturnMovementTypeId Then
                            result.ReturnRowCount += 1
                            result.ReturnTotal += Math.Abs(salesTotal)
                        End If
                    End While
                End Using
            End Using
        End Using

        ' The percentage is set only when the purchase total is nonzero, otherwise it keeps its
        ' default; profit 150 on purchase 600 gives 25.
        If result.PurchaseTotal <> 0 Then
            result.ProfitPercent = result.ProfitTotal * 100D / result.PurchaseTotal
        End If

        Return result
    End Function

    Private Shared Function LoadProfitRows(procedureName As String, dateFrom As Date, dateTo As Date,
                                           Optional customerId As Integer = 0) As DataTable
        Dim table As New DataTable()

        Using connection As New SqlConnection(DbConnectionStore.ReadConnectionString(Nothing, False))
            Using command As New SqlCommand(procedureName, connection)
                command.CommandType = CommandType.StoredProcedure
                command.CommandTimeout = 120
                command.Parameters.Add("@ilktarix", SqlDbType.Date).Value = dateFrom.Date
                command.Parameters.Add("@sontarix", SqlDbType.Date).Value = dateTo.Date
                If customerId > 0 Then command.Parameters.Add("@idcari", SqlDbType.Int).Value = customerId

                ' Fill opens and closes the connection itself, and the table takes its columns
                ' from whatever the procedure returns.
                Using adapter As New SqlDataAdapter(command)
                    adapter.Fill(table)
                End Using
            End Using
        End Using

        Return table
    End Function

    Private Shared Function BuildResult(sourceTable As DataTable) As MenfeetHesablamaResult
        ' Clone copies only the schema, so rows are imported one at a time while the totals are
        ' summed in the same pass.
        Dim gridTable As DataTable = sourceTable.Clone()
        Dim result As New MenfeetHesablamaResult With {
            .Rows = gridTable,
            .PriceWarnings = New List(Of MenfeetPriceWarning)()
        }

        For Each sourceRow As DataRow In sourceTable.Rows
            gridTable.ImportRow(sourceRow)

            Dim quantity As Decimal = GetDecimal(sourceRow, "Giren-Cixan")
            Dim salesTotal As Decimal = GetDecimal(sourceRow, "SatisToplam")
            Dim purchaseTotal As Decimal = GetDecimal(sourceRow, "Satis Oncesi Alis Tutar")
            Dim profitTotal As Decimal = GetDecimal(sourceRow, "Kar-Zarar")

            result.SoldQuantity += Math.Abs(quantity)
            result.SalesTotal += salesTotal
            result.PurchaseTotal += purchaseTotal
            result.ProfitTotal += profitTotal

            ' A warning exists only for a sale row whose purchase price is above its net price,
            ' and its impact is added to the running impact total.
            Dim warning As MenfeetPriceWarning = BuildPriceWarning(sourceRow)
            If warning IsNot Nothing Then
                result.PriceWarnings.Add(warning)
                result.WarningImpactTotal += warning.TesirMeblegi
            End If
        Next

        ' One query sets the stock price and status on every collected warning before the result
        ' is returned.
        FillStockPrices(result.PriceWarnings)
        result.RowCount = gridTable.Rows.Count
        ' Counts distinct products, so a product with many flagged rows counts once.
        result.TopProfitProductCount = CountDistinctFlaggedProducts(gridTable, InsightTopProfitColumn)
        result.WeakProfitProductCount = CountDistinctFlaggedProducts(gridTable, InsightWeakProfitColumn)
        ' Return figures come from the InsightReturn flag set in BuildGridTable, not from the
        ' movement type directly.
        result.ReturnRowCount = gridTable.Rows.Cast(Of DataRow)().Count(Function(row) GetBoolean(row, InsightReturnColumn))
        result.ReturnTotal = gridTable.Rows.Cast(Of DataRow)().Where(Function(row) GetBoolean(row, InsightReturnColumn)) _
            .Sum(Function(row) Math.Abs(GetDecimal(row, "SatisToplam")))

        If result.PurchaseTotal <> 0 Then
            result.ProfitPercent = result.ProfitTotal * 100D / result.PurchaseTotal
        End If
        ' Impact is measured against sales: an impact of 30 on sales of 1200 gives 2.5.
        If result.SalesTotal <> 0 Then
            result.WarningImpactPercent = result.WarningImpactTotal * 100D / result.SalesTotal
        End If

        Return result
    End Function

    Public Function UpdatePurchasePricesFromStock(warnings As IEnumerable(Of MenfeetPriceWarning)) As MenfeetPriceUpdateResult
        Dim result As New MenfeetPriceUpdateResult()
        ' Warnings are grouped by product, movement type, calendar day, and old and sale price
        ' rounded to three places, keeping the first of each group. A single UPDATE changes every
        ' row with that key, so a second warning with the same key would match no rows and be
        ' counted as not found.
        Dim groupedWarnings As List(Of MenfeetPriceWarning) = warnings _
            .Where(Function(item) item IsNot Nothing AndAlso item.IdMal > 0) _
            .GroupBy(Function(item) New With {Key .IdMal = item.IdMal, Key .MovementTypeId = item.IdQaimetipi, Key .DateKey = item.Tarix.Date,
                                             Key .OldPrice = Math.Round(item.AlisQiymeti, 3),
                                             Key .SalePrice = Math.Round(item.SatisQiymeti, 3)}) _
            .Select(Function(group) group.First()) _
            .ToList()

        ' With no usable warnings, a zeroed result comes back without opening a connection.
        If groupedWarnings.Count = 0 Then Return result

        ' Stock prices are read again here, so the update writes the stock card values current at
        ' this moment.
        FillStockPrices(groupedWarnings)

        Using connection As New SqlConnection(GetConnectionString())
            connection.Open()

            Using transaction As SqlTransaction = connection.BeginTransaction()
                Try
                    For Each warning In groupedWarnings
                        ' A product with no stock card row has no stock price to write, and no
                        ' UPDATE is sent for it.
                        If warning.Status = "Stok kartı tapılmadı" Then
                            result.NotFoundRows += 1
                            Continue For
                        End If

                        ' A price within the SamePrice tolerance counts as unchanged, and no
                        ' UPDATE is sent for it.
                        If SamePrice(warning.StokAlisQiymeti, warning.AlisQiymeti) Then
                            result.UnchangedProducts += 1
                            Continue For
                        End If

                        ' Matches movement rows by type, product and calendar day of tarix1, plus
                        ' the recorded purchase price and the net sale price (price minus
                        ' discount), both rounded to three places. One statement can therefore
                        ' update several rows.
                        Using command As New SqlCommand("
UPDATE mh
SET mh.menfetqiymet = @stokAlisQiymeti
FROM malhereket mh
WHERE mh.idqaimetipi = @idqaimetipi
  AND mh.idmal = @idmal
  AND CAST(mh.tarix1 AS date) = @tarix
  AND ROUND(ISNULL(mh.menfetqiymet, 0), 3) = ROUND(@kohneAlisQiymeti, 3)
  AND ROUND(ISNULL(mh.qiymet, 0) - ISNULL(mh.endirimmebleg, 0), 3) = ROUND(@satisQiymeti, 3);", connection, transaction)
                            ' Precision 18 and scale 3 agree with the three-place rounding in the
                            ' WHERE clause.
                            command.Parameters.Add("@stokAlisQiymeti", SqlDbType.Decimal).Value = warning.StokAlisQiymeti
                            command.Parameters("@stokAlisQiymeti").Precision = 18
                            command.Parameters("@stokAlisQiymeti").Scale = 3
                            command.Parameters.Add("@idmal", SqlDbType.Int).Value = warning.IdMal
                            command.Parameters.Add("@idqaimetipi", SqlDbType.Int).Value = warning.IdQaimetipi
                            command.Parameters.Add("@tarix", SqlDbType.Date).Value = warning.Tarix.Date
                            command.Parameters.Add("@kohneAlisQiymeti", SqlDbType.Decimal).Value = warning.AlisQiymeti
                            command.Parameters("@kohneAlisQiymeti").Precision = 18
                            command.Parameters("@kohneAlisQiymeti").Scale = 3
                            command.Parameters.Add("@satisQiymeti", SqlDbType.Decimal).Value = warning.SatisQiymeti
                            command.Parameters("@satisQiymeti").Precision = 18
                            command.Parameters("@satisQiymeti").Scale = 3

                            ' ChangedProducts counts warnings that matched at least one row, and
                            ' NotFoundRows counts warnings that matched none, not database rows.
                            Dim changedRows As Integer = command.ExecuteNonQuery()
                            If changedRows > 0 Then
                                result.UpdatedRows += changedRows
                                result.ChangedProducts += 1
                            Else
                                result.NotFoundRows += 1
                            End If
                        End Using
                    Next

                    ' The commit comes only after every warning has been handled; any exception
                    ' rolls back the whole batch and is rethrown, so no partial update remains.
                    transaction.Commit()
                Catch
                    transaction.Rollback()
                    Throw
                End Try
            End Using
        End Using

        Return result
    End Function

    Private Shared Function BuildGridTable(source As DataTable) As DataTable
        ' Copy keeps the caller's table unchanged, because the new columns and values go only into
        ' the copy.
        Dim table As DataTable = source.Copy()
        ' The column is added only when it is absent, but every row's value is recomputed below
        ' either way.
        If Not table.Columns.Contains("SatisToplam") Then table.Columns.Add("SatisToplam", GetType(Decimal))
        EnsureBooleanColumn(table, InsightTopProfitColumn)
        EnsureBooleanColumn(table, InsightWeakProfitColumn)
        EnsureBooleanColumn(table, InsightReturnColumn)

        For Each row As DataRow In table.Rows
            row("SatisToplam") = GetDecimal(row, "Net Qiymet") * GetDecimal(row, "Giren-Cixan")
            ' Flags start as False rather than DBNull, so rows that ApplyProductInsights does not
            ' flag still read as False.
            row(InsightTopProfitColumn) = False
            row(InsightWeakProfitColumn) = False
            row(InsightReturnColumn) = IsReturnMovement(row)
        Next

        ApplyProductInsights(table)
        Return table
    End Function

    Private Shared Sub ApplyProductInsights(table As DataTable)
        ' Only sale rows with a positive idmal are aggregated, so returns never affect the
        ' rankings.
        Dim productStats As List(Of ProductProfitStat) = table.Rows.Cast(Of DataRow)() _
            .Where(Function(row) IsSaleMovement(row)) _
            .GroupBy(Function(row) GetInt(row, "idmal")) _
            .Where(Function(group) group.Key > 0) _
            .Select(Function(group) ProductProfitStat.FromRows(group.Key, group)) _
            .ToList()

        ' Top products have positive profit and are ordered by profit descending, with ties broken
        ' by the larger sales total; the first TopProfitProductLimit ids are kept.
        Dim topProfitIds As New HashSet(Of Integer)(productStats _
            .Where(Function(item) item.ProfitTotal > 0D) _
            .OrderByDescending(Function(item) item.ProfitTotal) _
            .ThenByDescending(Function(item) item.SalesTotal) _
            .Take(TopProfitProductLimit) _
            .Select(Function(item) item.IdMal))

        ' Weak products are any with positive sales, ordered by profit percent and then profit,
        ' both ascending. A product at -20% (profit -20 on 100) ranks before one at 5% (10 on
        ' 200). With few products, one product can be in both sets.
        Dim weakProfitIds As New HashSet(Of Integer)(productStats _
            .Where(Function(item) item.SalesTotal > 0D) _
            .OrderBy(Function(item) item.ProfitPercent) _
            .ThenBy(Function(item) item.ProfitTotal) _
            .Take(WeakProfitProductLimit) _
            .Select(Function(item) item.IdMal))

        For Each row As DataRow In table.Rows
            Dim idMal As Integer = GetInt(row, "idmal")
            Dim isSale As Boolean = IsSaleMovement(row)
            ' Only sale rows get flags, so return rows of a flagged product stay False.
            row(InsightTopProfitColumn) = isSale AndAlso topProfitIds.Contains(idMal)
            row(InsightWeakProfitColumn) = isSale AndAlso weakProfitIds.Contains(idMal)
        Next
    End Sub

    Private Shared Sub EnsureBooleanColumn(table As DataTable, columnName As String)
        If table.Columns.Contains(columnName) Then Return
        table.Columns.Add(columnName, GetType(Boolean))
    End Sub

    ''' <summary>
    ''' Product ids that are zero or negative are left out of the count.
    ''' </summary>
    Private Shared Function CountDistinctFlaggedProducts(table As DataTable, columnName As String) As Integer
        Return table.Rows.Cast(Of DataRow)() _
            .Where(Function(row) GetBoolean(row, columnName)) _
            .Select(Function(row) GetInt(row, "idmal")) _
            .Where(Function(idMal) idMal > 0) _
            .Distinct() _
            .Count()
    End Function

    Private Shared Function BuildPriceWarning(row As DataRow) As MenfeetPriceWarning
        If Not IsSaleMovement(row) Then Return Nothing

        Dim netPrice As Decimal = GetDecimal(row, "Net Qiymet")
        Dim historicPurchasePrice As Decimal = GetDecimal(row, "Satis Oncesi Alis Qiymet")
        ' A purchase price equal to the net price raises no warning; only a strictly higher price
        ' does.
        If historicPurchasePrice <= netPrice Then Return Nothing

        Dim quantity As Decimal = Math.Abs(GetDecimal(row, "Giren-Cixan"))

        ' A purchase price of 8 against a net price of 6.5 on quantity 4 gives an impact of (8 -
        ' 6.5) times 4 = 6. The initial status is replaced by FillStockPrices.
        Return New MenfeetPriceWarning With {
            .Tarix = GetDate(row, "tarix1"),
            .IdMal = GetInt(row, "idmal"),
            .IdQaimetipi = GetInt(row, "idqaimetipi"),
            .Mehsul = GetText(row, "mehsul"),
            .Barkod = GetText(row, "barkod"),
            .SatisQiymeti = netPrice,
            .AlisQiymeti = historicPurchasePrice,
            .Miqdar = quantity,
            .TesirMeblegi = (historicPurchasePrice - netPrice) * quantity,
            .Status = "Stok qiyməti yoxlanır"
        }
    End Function

    Private Shared Sub FillStockPrices(warnings As IEnumerable(Of MenfeetPriceWarning))
        ' Null warnings and warnings with no positive product id are skipped and keep their
        ' current status.
        Dim productWarnings As List(Of MenfeetPriceWarning) = warnings _
            .Where(Function(item) item IsNot Nothing AndAlso item.IdMal > 0) _
            .ToList()

        If productWarnings.Count = 0 Then Return

        Dim productIds As List(Of Integer) = productWarnings.Select(Function(item) item.IdMal).Distinct().ToList()
        ' One parameter for each distinct id (@id0, @id1 and so on) lets a single IN query cover
        ' every product.
        Dim parameterNames As String() = productIds.Select(Function(id, index) "@id" & index).ToArray()
        Dim priceMap As New Dictionary(Of Integer, Decimal)()

        Using connection As New SqlConnection(GetConnectionString())
            Using command As New SqlCommand("SELECT id, ISNULL(aqiymet, 0) AS aqiymet FROM mehsul WHERE id IN (" & String.Join(",", parameterNames) & ")", connection)
                For index = 0 To productIds.Count - 1
                    command.Parameters.Add(parameterNames(index), SqlDbType.Int).Value = productIds(index)
                Next

                connection.Open()
                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        ' ISNULL turns a missing stock price into 0, and that 0 is then compared
                        ' like any other price.
                        priceMap(Convert.ToInt32(reader("id"))) = Convert.ToDecimal(reader("aqiymet"))
                    End While
                End Using
            End Using
        End Using

        For Each warning In productWarnings
            ' A product with no stock card row keeps its previous StokAlisQiymeti and gets only
            ' the not-found status.
            If priceMap.ContainsKey(warning.IdMal) Then
                warning.StokAlisQiymeti = priceMap(warning.IdMal)
                warning.Status = If(SamePrice(warning.StokAlisQiymeti, warning.AlisQiymeti), "Stok kartında eynidir", "Yenilənə bilər")
            Else
                warning.Status = "Stok kartı tapılmadı"
            End If
        Next
    End Sub

    Private Shared Function GetConnectionString() As String
        Return DbConnectionStore.ReadConnectionString(Nothing, False)
    End Function

    Private Shared Function GetDecimal(row As DataRow, columnName As String) As Decimal
        ' A missing column or a DBNull gives zero, so absent columns add nothing to the sums.
        If Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return 0D
        Return Convert.ToDecimal(row(columnName))
    End Function

    Private Shared Function ReadDecimal(reader As SqlDataReader, columnName As String) As Decimal
        ' Unlike the DataRow helpers, GetOrdinal throws when the column is not in the result set;
        ' only DBNull is mapped to zero.
        Dim ordinal As Integer = reader.GetOrdinal(columnName)
        If reader.IsDBNull(ordinal) Then Return 0D
        Return Convert.ToDecimal(reader.GetValue(ordinal))
    End Function

    Private Shared Function GetInt(row As DataRow, columnName As String) As Integer
        If Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return 0
        Return Convert.ToInt32(row(columnName))
    End Function

    Private Shared Function ReadInt(reader As SqlDataReader, columnName As String) As Integer
        Dim ordinal As Integer = reader.GetOrdinal(columnName)
        If reader.IsDBNull(ordinal) Then Return 0
        Return Convert.ToInt32(reader.GetValue(ordinal))
    End Function

    Private Shared Function GetDate(row As DataRow, columnName As String) As Date
        ' A missing or null date gives Date.MinValue.
        If Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return Date.MinValue
        Return Convert.ToDateTime(row(columnName))
    End Function

    Private Shared Function GetText(row As DataRow, columnName As String) As String
        If Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return ""
        ' Text comes back trimmed, and a missing or null value gives an empty string.
        Return Convert.ToString(row(columnName)).Trim()
    End Function

    Private Shared Function GetBoolean(row As DataRow, columnName As String) As Boolean
        If Not row.Table.Columns.Contains(columnName) OrElse row.IsNull(columnName) Then Return False
        Return Convert.ToBoolean(row(columnName))
    End Function

    Private Shared Function SamePrice(left As Decimal, right As Decimal) As Boolean
        ' The tolerance is half a unit in the third decimal place: 2.3454 and 2.3450 differ by
        ' 0.0004 and count as the same, while 2.346 and 2.345 do not.
        Return Math.Abs(left - right) < 0.0005D
    End Function

    ''' <summary>
    ''' A missing or null idqaimetipi reads as 0, which matches neither sale id, so such rows are
    ''' never treated as sales.
    ''' </summary>
    Private Shared Function IsSaleMovement(row As DataRow) As Boolean
        Dim movementType As Integer = GetInt(row, "idqaimetipi")
        Return movementType = CashSaleMovementTypeId OrElse movementType = InvoiceSaleMovementTypeId
    End Function

    ''' <summary>
    ''' The same zero fallback applies here, so rows without a movement type are never flagged as
    ''' returns.
    ''' </summary>
    Private Shared Function IsReturnMovement(row As DataRow) As Boolean
        Dim movementType As Integer = GetInt(row, "idqaimetipi")
        Return movementType = CashReturnMovementTypeId OrElse movementType = InvoiceReturnMovementTypeId
    End Function
End Class
