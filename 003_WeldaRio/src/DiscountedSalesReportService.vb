Imports System.Data.Common
Imports System.Data.SqlClient

''' <summary>
''' Runs one SQL batch and returns a data set with two tables: the discounted sale lines in a date
''' range and one row of totals.
''' </summary>
Friend NotInheritable Class DiscountedSalesReportService
    ''' <summary>
    ''' The public names let callers find the tables that Load fills.
    ''' </summary>
    Public Const DataSetName As String = "DiscountReports"
    Public Const ItemsTableName As String = "DiscountedSales"
    Public Const SummaryTableName As String = "DiscountSummary"

    ''' <summary>
    ''' The batch writes the qualifying lines into a session temp table and then selects it twice:
    ''' first the lines with the newest sale first, then a single totals row. Quantity and price are
    ''' taken as absolute values. Net amount is setirtoplam if it is non-zero, else quantity times
    ''' endrimsonracixanqiymet, else gross minus endirimmebleg. Discount is gross minus net when
    ''' positive, otherwise endirimmebleg. Example: quantity 2 at 10 gives gross 20; a post-discount
    ''' price of 8 gives net 16, discount 4, 20.00 percent and a unit price of 8.00. Only lines
    ''' whose silinme is zero and whose discount is above zero are kept.
    ''' </summary>
    Private Const DiscountedSalesSql As String =
        "SET NOCOUNT ON;" & vbCrLf &
        "SELECT" & vbCrLf &
        "    mh.id AS MovementId," & vbCrLf &
        "    q.id AS InvoiceId," & vbCrLf &
        "    COALESCE(NULLIF(LTRIM(RTRIM(q.qaimeno)), N''), NULLIF(LTRIM(RTRIM(q.nomre)), N''), CONVERT(nvarchar(20), q.id)) AS InvoiceNumber," & vbCrLf &
        "    mh.idmal AS ProductId," & vbCrLf &
        "    COALESCE(NULLIF(LTRIM(RTRIM(mh.mehsulad)), N''), N'Məhsul #' + CONVERT(nvarchar(20), mh.idmal)) AS ProductName," & vbCrLf &
        "    ISNULL(mh.barkod, N'') AS Barcode," & vbCrLf &
        "    amounts.Quantity," & vbCrLf &
        "    CAST(amounts.OriginalUnitPrice AS decimal(18, 2)) AS OriginalUnitPrice," & vbCrLf &
        "    CAST(CASE WHEN amounts.Quantity = 0 THEN 0 ELSE amounts.NetAmount / amounts.Quantity END AS decimal(18, 2)) AS DiscountedUnitPrice," & vbCrLf &
        "    CAST(amounts.GrossAmount AS decimal(18, 2)) AS GrossAmount," & vbCrLf &
        "    CAST(amounts.NetAmount AS decimal(18, 2)) AS NetAmount," & vbCrLf &
        "    CAST(amounts.DiscountAmount AS decimal(18, 2)) AS DiscountAmount," & vbCrLf &
        "    CAST(CASE WHEN amounts.GrossAmount = 0 THEN 0 ELSE amounts.DiscountAmount * 100.0 / amounts.GrossAmount END AS decimal(18, 2)) AS DiscountPercent," & vbCrLf &
        "    q.saat AS SaleTime," & vbCrLf &
        "    ISNULL(k.kassaad, N'') AS CashRegisterName," & vbCrLf &
        "    COALESCE(NULLIF(LTRIM(RTRIM(u.adsoyad)), N''), NULLIF(LTRIM(RTRIM(u.istifadeci)), N''), N'') AS UserName" & vbCrLf &
        "INTO #DiscountedSales" & vbCrLf &
        "FROM dbo.malhereket mh" & vbCrLf &
        "INNER JOIN dbo.Qaimeler q ON q.id = mh.idqaime AND q.idqaimetip = 5" & vbCrLf &
        "LEFT JOIN dbo.kassalar k ON k.id = q.idkassa" & vbCrLf &
        "LEFT JOIN dbo.istifadeciler u ON u.id = COALESCE(mh.idistifadeci, q.idistifadeci)" & vbCrLf &
        "CROSS APPLY" & vbCrLf &
        "(" & vbCrLf &
        "    SELECT" & vbCrLf &
        "        CAST(ABS(ISNULL(mh.miqdar, 0)) AS decimal(18, 3)) AS Quantity," & vbCrLf &
        "        CAST(ABS(ISNULL(mh.qiymet, 0)) AS decimal(18, 4)) AS OriginalUnitPrice," & vbCrLf &
        "        CAST(ABS(ISNULL(mh.miqdar, 0)) * ABS(ISNULL(mh.qiymet, 0)) AS decimal(18, 4)) AS GrossAmount" & vbCrLf &
        ") base" & vbCrLf &
        "CROSS APPLY" & vbCrLf &
        "(" & vbCrLf &
        "    SELECT CAST(" & vbCrLf &
        "        CASE" & vbCrLf &
        "            WHEN ABS(ISNULL(mh.setirtoplam, 0)) > 0 THEN ABS(mh.setirtoplam)" & vbCrLf &
        "            WHEN ABS(ISNULL(mh.endrimsonracixanqiymet, 0)) > 0 THEN base.Quantity * ABS(mh.endrimsonracixanqiymet)" & vbCrLf &
        "            WHEN base.GrossAmount > ABS(ISNULL(mh.endirimmebleg, 0)) THEN base.GrossAmount - ABS(ISNULL(mh.endirimmebleg, 0))" & vbCrLf &
        "            ELSE 0" & vbCrLf &
        "        END AS decimal(18, 4)) AS NetAmount" & vbCrLf &
        ") net" & vbCrLf &
        "CROSS APPLY" & vbCrLf &
        "(" & vbCrLf &
        "    SELECT" & vbCrLf &
        "        base.Quantity," & vbCrLf &
        "        base.OriginalUnitPrice," & vbCrLf &
        "        base.GrossAmount," & vbCrLf &
        "        net.NetAmount," & vbCrLf &
        "        CAST(CASE WHEN base.GrossAmount > net.NetAmount THEN base.GrossAmount - net.NetAmount ELSE ABS(ISNULL(mh.endirimmebleg, 0)) END AS decimal(18, 4)) AS DiscountAmount" & vbCrLf &
        ") amounts" & vbCrLf &
        "WHERE q.saat >= @StartDate" & vbCrLf &
        "  AND q.saat < @EndDateExclusive" & vbCrLf &
        "  AND ISNULL(mh.silinme, 0) = 0" & vbCrLf &
        "  AND amounts.DiscountAmount > 0;" & vbCrLf & vbCrLf &
        "SELECT MovementId, InvoiceId, InvoiceNumber, ProductId, ProductName, Barcode, Quantity," & vbCrLf &
        "       OriginalUnitPrice, DiscountedUnitPrice, GrossAmount, NetAmount, DiscountAmount," & vbCrLf &
        "       DiscountPercent, SaleTime, CashRegisterName, UserName" & vbCrLf &
        "FROM #DiscountedSales" & vbCrLf &
        "ORDER BY SaleTime DESC, MovementId DESC;" & vbCrLf & vbCrLf &
        "SELECT" & vbCrLf &
        "    COUNT(*) AS DiscountedLineCount," & vbCrLf &
        "    COUNT(DISTINCT InvoiceId) AS DiscountedInvoiceCount," & vbCrLf &
        "    CAST(ISNULL(SUM(Quantity), 0) AS decimal(18, 3)) AS TotalQuantity," & vbCrLf &
        "    CAST(ISNULL(SUM(GrossAmount), 0) AS decimal(18, 2)) AS TotalGrossAmount," & vbCrLf &
        "    CAST(ISNULL(SUM(NetAmount), 0) AS decimal(18, 2)) AS TotalNetAmount," & vbCrLf &
        "    CAST(ISNULL(SUM(DiscountAmount), 0) AS decimal(18, 2)) AS TotalDiscountAmount" & vbCrLf &
        "FROM #DiscountedSales;"

    ''' <summary>
    ''' The private constructor blocks instances; Load is the only entry point.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Both result sets are read in one round trip. The adapter opens and closes the connection
    ''' itself.
    ''' </summary>
    Public Shared Function Load(connectionString As String, startDate As Date, endDate As Date) As DataSet
        Dim set1 As New DataSet(DataSetName)

        Using cn As New SqlConnection(connectionString)
            Using cm As New SqlCommand(DiscountedSalesSql, cn)
                ' The timeout is set to 60 seconds.
                cm.CommandTimeout = 60
                cm.Parameters.Add("@StartDate", SqlDbType.DateTime).Value = startDate
                ' Only the end date is widened to a whole day; startDate keeps its time part.
                cm.Parameters.Add("@EndDateExclusive", SqlDbType.DateTime).Value = EndDateExclusive(endDate)

                Using adapter As New SqlDataAdapter(cm)
                    ' The adapter names result sets Table and Table1 in order, so these mappings
                    ' depend on the lines query coming before the totals query.
                    adapter.TableMappings.Add("Table", ItemsTableName)
                    adapter.TableMappings.Add("Table1", SummaryTableName)
                    adapter.Fill(set1)
                End Using
            End Using
        End Using

        Return set1
    End Function

    ''' <summary>
    ''' Drops the time part and adds one day, so a range ending 15.03 14:30 runs to 16.03 00:00 and
    ''' `&lt;` includes the whole last day.
    ''' </summary>
    Private Shared Function EndDateExclusive(value As Date) As Date
        Return value.Date.AddDays(1)
    End Function
End Class
