/*
 * Runs stock-data checks against a chosen database and turns the rows into severity-ranked
 * reports. It also pages products without movements and slow or unsold stock, with totals by
 * supplier and product group. Each public entry point builds a cache key and returns the cached
 * value when present; otherwise it joins or starts one shared load for that key and caches the
 * result for five minutes. Check loads run one multi-statement query whose three result sets are
 * read in order, add sales issues from ProfitReportDataService, then group rows by code and attach
 * titles and severities from Definitions. Product-activity loads run one of two paged queries, and
 * the overview fills a temp table and reads two grouped result sets from it.
 */
using System.Collections.Concurrent;
using System.Data;
using Dapper;
using Microsoft.Extensions.Caching.Memory;
using gallaro.Helper;
using gallaro.Models;

namespace gallaro.Services
{
    /// <summary>
    /// Its mutable state is the five in-flight task maps and the shared IMemoryCache; every other
    /// field is static or set once in the constructor.
    /// </summary>
    public sealed class SystemCheckReportService
    {
        private const int OverviewSampleSize = 2;
        /// <summary>
        /// Sample rows per check for the supplier-impact view. This view shows more examples than
        /// the daily overview but still gets one full count per check.
        /// </summary>
        private const int SupplierSampleSize = 12;
        /// <summary>
        /// Length of the supplier purchase window, counted inclusively. Callers subtract 89 days
        /// from the end date and the SQL stops before the day after it, so a window ending on day D
        /// covers D−89 through D. The value is also written into the multiple_purchase_suppliers
        /// detail text.
        /// </summary>
        private const int SupplierLookbackDays = 90;
        /// <summary>
        /// Days of recent sales used to tell slow-moving stock. The start is today minus 29 days
        /// and the end is tomorrow, giving 30 whole days including today.
        /// </summary>
        private const int ProductActivityWindowDays = 30;

        /// <summary>
        /// Inclusive upper bound on net recent sales for a product to count as slow-moving. With 5,
        /// a product that sold net 3 in the window is listed and one that sold 6 is not. One with
        /// zero or negative net recent sales but earlier sales is not listed at all.
        /// </summary>
        private static readonly decimal SlowSalesQuantityThreshold = 5m;

        /// <summary>
        /// Shared limit for suspicious_stock_quantity and suspicious_operation_quantity. Both
        /// compare absolute values with &gt;=, so a current stock of −1,000,000 is reported, and so
        /// is a line with 1,000,000 in any of its three quantity columns.
        /// </summary>
        private static readonly decimal SuspiciousQuantityThreshold = 1000000m;

        /// <summary>
        /// Lifetime of every cached result. IMemoryCache.Set with a TimeSpan sets an absolute
        /// expiry counted from each write, so every write, including a forced refresh, restarts the
        /// five minutes.
        /// </summary>
        private static readonly TimeSpan CacheDuration = TimeSpan.FromMinutes(5);

        /// <summary>
        /// Display metadata per issue code, looked up case-insensitively. Keys must match the Code
        /// values that the SQL and the sales service emit. A code absent here still shows through
        /// the generic fallback in BuildCheck, but IsSupportedIssueCode rejects it, so it cannot be
        /// paged. The severity string decides both ordering and the report status.
        /// </summary>
        private static readonly IReadOnlyDictionary<string, CheckDefinition> Definitions =
            new Dictionary<string, CheckDefinition>(StringComparer.OrdinalIgnoreCase)
            {
                ["negative_stock"] = new(
                    "critical",
                    "Mənfi qalıqlı məhsullar",
                    "Anbar dəyərini, sifariş və tədarükçü hesabatlarını səhv göstərə bilər.",
                    "Anbardakı həqiqi sayı yoxlayın. Sonra səhv miqdarı stok düzəlişi ilə düzəldin.",
                    "Məhsullar"),
                ["missing_purchase_price"] = new(
                    "critical",
                    "Alış qiyməti olmayan məhsullar",
                    "Mənfəət, anbarın maya dəyəri və tədarükçüyə ödəniş düzgün hesablana bilməz.",
                    "Məhsul kartında düzgün alış qiymətini yazın.",
                    "Qiymətlər"),
                ["missing_sale_price"] = new(
                    "warning",
                    "Satış qiyməti olmayan məhsullar",
                    "Satış zamanı sıfır və ya səhv qiymət seçilə bilər.",
                    "Məhsul kartında satış qiymətini təyin edin.",
                    "Qiymətlər"),
                ["sale_below_purchase_price"] = new(
                    "warning",
                    "Satış qiyməti alışdan aşağıdır",
                    "Bu qiymətlə satıldıqda məhsul zərərlə çıxacaq.",
                    "Satış qiymətini yoxlayın. Bu endirim qəsdən deyilsə qiyməti düzəldin.",
                    "Qiymətlər"),
                ["equal_purchase_sale_price"] = new(
                    "warning",
                    "Alış və satış qiyməti eyni olan məhsullar",
                    "Bu qiymətlə satıldıqda mənfəət 0 görünəcək və qiymət səhvi hesabatlara düşəcək.",
                    "Məhsul kartındakı alış və satış qiymətini yoxlayın. Üstünə qazanc qoyulmayıbsa satış qiymətini düzəldin.",
                    "Qiymətlər"),
                ["suspicious_stock_quantity"] = new(
                    "critical",
                    "Şübhəli yüksək stok miqdarı",
                    "Səhv yazılmış böyük miqdar anbar dəyərini, sifarişi və tədarükçü hesabatlarını kəskin səhv göstərə bilər.",
                    "Məhsulun real sayını yoxlayın. Alış, qaytarma və ya sayım sənədində artıq sıfır yazılıbsa həmin sənədi düzəldin.",
                    "Miqdar nəzarəti"),
                ["duplicate_barcode"] = new(
                    "critical",
                    "Təkrarlanan barkodlar",
                    "Barkod oxudulanda səhv məhsul seçilə və stok başqa məhsuldan çıxa bilər.",
                    "Hər məhsula fərqli barkod verin.",
                    "Məhsullar"),
                ["missing_supplier"] = new(
                    "info",
                    "Tədarükçüsü təyin edilməyən məhsullar",
                    "Tədarükçüyə görə qalıq və satış ödənişi hesabatına daxil edilməyə bilər.",
                    "Məhsul kartında əsas tədarükçünü seçin.",
                    "Tədarükçü"),
                ["missing_unit"] = new(
                    "warning",
                    "Ölçü vahidi olmayan məhsullar",
                    "Miqdarın ədəd, kq və ya başqa vahid olduğu aydın görünməz.",
                    "Məhsul kartında ölçü vahidini seçin.",
                    "Məhsullar"),
                ["multiple_purchase_suppliers"] = new(
                    "warning",
                    "Bir neçə tədarükçüdən alınan məhsullar",
                    "Tədarükçüyə satış üzrə ödəniş məhsul kartındakı tək tədarükçüyə yazıldığı üçün bölgü çaşdıra bilər.",
                    "Bu malın əsasən hansı firmadan alındığını müəyyən edin. Məhsul kartını və alış fakturalarındakı firma adlarını yoxlayın.",
                    "Tədarükçü"),
                ["assigned_supplier_mismatch"] = new(
                    "warning",
                    "Alış carisi məhsul tədarükçüsündən fərqlidir",
                    "Tədarükçü hesabatında alış bir caridən, satış mayası başqa tədarükçüdən görünə bilər.",
                    "Alış fakturasındakı firma ilə məhsul kartındakı tədarükçünü yoxlayıb uyğunlaşdırın.",
                    "Tədarükçü"),
                ["purchase_missing_price"] = new(
                    "critical",
                    "Qiymətsiz alış sətirləri",
                    "Personal alış qiyməti yazmadığı üçün həmin satışların mənfəəti və maya dəyəri səhv olacaq.",
                    "Göstərilən alış fakturasını açın, malın alış qiymətini yazın və yenidən saxlayın.",
                    "Günün əməliyyatları"),
                ["sold_below_cost"] = new(
                    "critical",
                    "Bu gün zərərlə satılan məhsullar",
                    "Endirimdən sonrakı net satış qiyməti maya dəyərindən aşağıdır.",
                    "Endirimi və satış qiymətini kassirlə yoxlayın. Qəsdən edilməyibsə qiyməti düzəldin.",
                    "Günün əməliyyatları"),
                ["sale_missing_cost"] = new(
                    "critical",
                    "Maya dəyəri olmadan edilən satışlar",
                    "Satış var, amma maya 0 olduğuna görə mənfəət olduğundan artıq görünür.",
                    "Məhsulun alış qiymətini və əvvəlki alış fakturasını yoxlayıb düzəldin.",
                    "Günün əməliyyatları"),
                ["empty_invoice"] = new(
                    "critical",
                    "Sətri olmayan fakturalar",
                    "Sənəd görünür, amma məhsul hərəkəti yoxdur; cari və stok nəticəsi ayrışa bilər.",
                    "Fakturanı açın. Mallar yoxdursa düzgün əlavə edib yenidən saxlayın.",
                    "Günün əməliyyatları"),
                ["orphan_product_line"] = new(
                    "critical",
                    "Məhsulu tapılmayan əməliyyat sətirləri",
                    "Hərəkət var, amma məhsul kartı yoxdur; məhsul hesabatı natamam görünər.",
                    "Əməliyyatdakı məhsulun niyə silindiyini yoxlayın. Lazımdırsa məhsul kartını bərpa edin.",
                    "Günün əməliyyatları"),
                ["zero_quantity_line"] = new(
                    "warning",
                    "Sıfır miqdarlı əməliyyat sətirləri",
                    "Sənəddə məhsul görünə bilər, amma stoka təsir etməz.",
                    "Fakturanı açın və 0 yazılmış miqdarı düzgün sayla dəyişin.",
                    "Günün əməliyyatları"),
                ["suspicious_operation_quantity"] = new(
                    "critical",
                    "Şübhəli yüksək əməliyyat miqdarı",
                    "Alış, satış, qaytarma və ya sayımda artıq rəqəm yazılıbsa stok və bütün məbləğlər səhv olacaq.",
                    "Göstərilən sənədi açın, miqdarı real sayla müqayisə edin və artıq rəqəm yazılıbsa düzəldin.",
                    "Miqdar nəzarəti")
            };

        private const string SystemCheckSql = """
            WITH DuplicateBarcodes AS
            (
                SELECT LTRIM(RTRIM(candidate.barkod)) AS Barcode
                FROM dbo.mehsul candidate
                WHERE ISNULL(candidate.aktiv, 1) = 1
                  AND LTRIM(RTRIM(ISNULL(candidate.barkod, N''))) <> N''
                  AND EXISTS
                  (
                      SELECT 1
                      FROM dbo.malhereket candidateMovement
                      WHERE candidateMovement.idmal = candidate.id
                  )
                GROUP BY LTRIM(RTRIM(candidate.barkod))
                HAVING COUNT_BIG(*) > 1
            ), ProductIssues AS
            (
                SELECT
                    issue.Code,
                    product.id AS Id,
                    product.id AS ProductId,
                    0 AS InvoiceId,
                    0 AS InvoiceType,
                    0 AS MovementId,
                    COALESCE(NULLIF(product.mehsul, N''), CONCAT(N'Məhsul #', product.id)) AS Subject,
                    COALESCE(NULLIF(supplier.cariad, N''), N'') AS SupplierName,
                    ISNULL(product.barkod, N'') AS Reference,
                    issue.Detail,
                    CAST(issue.Amount AS decimal(18,2)) AS Amount,
                    CAST(NULL AS datetime) AS OccurredAt,
                    ISNULL(product.istifadeci, N'') AS UserName
                FROM dbo.mehsul product
                LEFT JOIN dbo.cariler supplier ON supplier.id = product.idtedaukcu
                LEFT JOIN DuplicateBarcodes duplicates
                    ON duplicates.Barcode = LTRIM(RTRIM(ISNULL(product.barkod, N'')))
                CROSS APPLY
                (
                    VALUES
                    (
                        N'negative_stock',
                        CASE WHEN ISNULL(product.qalan, 0) < 0 THEN 1 ELSE 0 END,
                        ABS(ISNULL(product.qalan, 0) * ISNULL(product.aqiymet, 0)),
                        CONCAT(N'Qalıq ', CONVERT(nvarchar(40), ISNULL(product.qalan, 0)),
                               N'; alış ', CONVERT(nvarchar(40), ISNULL(product.aqiymet, 0)), N' AZN')
                    ),
                    (
                        N'missing_purchase_price',
                        CASE WHEN ISNULL(product.aqiymet, 0) <= 0 THEN 1 ELSE 0 END,
                        0,
                        CONCAT(N'Qalıq ', CONVERT(nvarchar(40), ISNULL(product.qalan, 0)), N'; alış qiyməti 0 AZN')
                    ),
                    (
                        N'missing_sale_price',
                        CASE WHEN ISNULL(product.sqiymet, 0) <= 0 THEN 1 ELSE 0 END,
                        0,
                        CONCAT(N'Alış ', CONVERT(nvarchar(40), ISNULL(product.aqiymet, 0)), N' AZN; satış qiyməti 0 AZN')
                    ),
                    (
                        N'sale_below_purchase_price',
                        CASE WHEN ISNULL(product.aqiymet, 0) > 0
                                   AND ISNULL(product.sqiymet, 0) > 0
                                   AND product.sqiymet < product.aqiymet THEN 1 ELSE 0 END,
                        CASE WHEN ISNULL(product.qalan, 0) > 0
                             THEN product.qalan * (product.aqiymet - product.sqiymet)
                             ELSE product.aqiymet - product.sqiymet END,
                        CONCAT(N'Alış ', CONVERT(nvarchar(40), ISNULL(product.aqiymet, 0)),
                               N' AZN; satış ', CONVERT(nvarchar(40), ISNULL(product.sqiymet, 0)), N' AZN')
                    ),
                    (
                        N'equal_purchase_sale_price',
                        CASE WHEN ISNULL(product.aqiymet, 0) > 0
                                   AND ISNULL(product.sqiymet, 0) > 0
                                   AND ABS(product.sqiymet - product.aqiymet) < 0.0001 THEN 1 ELSE 0 END,
                        0,
                        CONCAT(N'Alış və satış qiyməti ', CONVERT(nvarchar(40), ISNULL(product.sqiymet, 0)), N' AZN')
                    ),
                    (
                        N'suspicious_stock_quantity',
                        CASE WHEN ABS(ISNULL(product.qalan, 0)) >= @SuspiciousQuantityThreshold THEN 1 ELSE 0 END,
                        ABS(ISNULL(product.qalan, 0)),
                        CONCAT(N'Cari qalıq ', CONVERT(nvarchar(40), ISNULL(product.qalan, 0)),
                               N'; yoxlama həddi ', CONVERT(nvarchar(40), @SuspiciousQuantityThreshold))
                    ),
                    (
                        N'duplicate_barcode',
                        CASE WHEN duplicates.Barcode IS NOT NULL THEN 1 ELSE 0 END,
                        0,
                        CONCAT(N'Təkrarlanan barkod: ', ISNULL(product.barkod, N''))
                    ),
                    (
                        N'missing_supplier',
                        CASE WHEN ISNULL(product.idtedaukcu, 0) <= 1 OR supplier.id IS NULL THEN 1 ELSE 0 END,
                        0,
                        N'Məhsul kartında tədarükçü seçilməyib'
                    ),
                    (
                        N'missing_unit',
                        CASE WHEN ISNULL(product.idolcu, 0) <= 0 THEN 1 ELSE 0 END,
                        0,
                        N'Məhsul kartında ölçü vahidi seçilməyib'
                    )
                ) issue(Code, HasIssue, Amount, Detail)
                WHERE ISNULL(product.aktiv, 1) = 1
                  AND (@SupplierId <= 0 OR ISNULL(product.idtedaukcu, 0) = @SupplierId)
                  AND EXISTS
                  (
                      SELECT 1
                      FROM dbo.malhereket productMovement
                      WHERE productMovement.idmal = product.id
                  )
                  AND issue.HasIssue = 1
            ), RankedProductIssues AS
            (
                SELECT
                    Code, Id, ProductId, InvoiceId, InvoiceType, MovementId,
                    Subject, SupplierName, Reference, Detail, Amount, OccurredAt, UserName,
                    COUNT_BIG(*) OVER (PARTITION BY Code) AS TotalCount,
                    SUM(Amount) OVER (PARTITION BY Code) AS TotalAmount,
                    ROW_NUMBER() OVER (PARTITION BY Code ORDER BY Amount DESC, Subject, Id) AS RowNumber
                FROM ProductIssues
            )
            SELECT Code, TotalCount, TotalAmount, Id, ProductId, InvoiceId, InvoiceType, MovementId,
                   Subject, SupplierName, Reference, Detail, Amount, OccurredAt, UserName
            FROM RankedProductIssues
            WHERE (@IssueCode = N'' OR Code = @IssueCode)
              AND RowNumber > @SampleOffset
              AND RowNumber <= @SampleOffset + @SampleSize
            ORDER BY Code, RowNumber
            OPTION (RECOMPILE);

            WITH RecentSupplierPurchases AS
            (
                SELECT
                    movement.idmal AS ProductId,
                    movement.idcari AS SupplierId,
                    MAX(movement.tarix1) AS LastPurchaseAt,
                    SUM(CAST(ISNULL(movement.giren, ISNULL(movement.miqdar, 0)) AS decimal(18,3))) AS Quantity,
                    SUM(CAST(
                        ISNULL(movement.giren, ISNULL(movement.miqdar, 0))
                        * COALESCE(NULLIF(movement.girenqiymet, 0), NULLIF(movement.menfetqiymet, 0), 0)
                        AS decimal(18,2))) AS PurchaseAmount
                FROM dbo.malhereket movement
                WHERE movement.idqaimetipi = 1
                  AND ISNULL(movement.idcari, 0) > 1
                  AND movement.tarix1 >= @SupplierStartDate
                  AND movement.tarix1 < @EndExclusive
                GROUP BY movement.idmal, movement.idcari
            ), SupplierStats AS
            (
                SELECT
                    ProductId,
                    COUNT_BIG(*) AS SupplierCount,
                    SUM(PurchaseAmount) AS PurchaseAmount
                FROM RecentSupplierPurchases
                GROUP BY ProductId
            ), LatestSupplier AS
            (
                SELECT ProductId, SupplierId, LastPurchaseAt,
                       ROW_NUMBER() OVER (PARTITION BY ProductId ORDER BY LastPurchaseAt DESC, SupplierId DESC) AS RowNumber
                FROM RecentSupplierPurchases
            ), SupplierIssues AS
            (
                SELECT
                    issue.Code,
                    product.id AS Id,
                    product.id AS ProductId,
                    0 AS InvoiceId,
                    0 AS InvoiceType,
                    0 AS MovementId,
                    COALESCE(NULLIF(product.mehsul, N''), CONCAT(N'Məhsul #', product.id)) AS Subject,
                    COALESCE(NULLIF(assignedSupplier.cariad, N''), N'') AS SupplierName,
                    ISNULL(product.barkod, N'') AS Reference,
                    issue.Detail,
                    CAST(stats.PurchaseAmount AS decimal(18,2)) AS Amount,
                    latest.LastPurchaseAt AS OccurredAt,
                    ISNULL(product.istifadeci, N'') AS UserName
                FROM SupplierStats stats
                INNER JOIN dbo.mehsul product ON product.id = stats.ProductId
                INNER JOIN LatestSupplier latest ON latest.ProductId = stats.ProductId AND latest.RowNumber = 1
                LEFT JOIN dbo.cariler assignedSupplier ON assignedSupplier.id = product.idtedaukcu
                LEFT JOIN dbo.cariler lastSupplier ON lastSupplier.id = latest.SupplierId
                CROSS APPLY
                (
                    VALUES
                    (
                        N'multiple_purchase_suppliers',
                        CASE WHEN stats.SupplierCount > 1 THEN 1 ELSE 0 END,
                        CONCAT(N'Son ', @SupplierLookbackDays, N' gündə ', stats.SupplierCount,
                               N' tədarükçüdən alınıb; kartdakı tədarükçü: ',
                               COALESCE(NULLIF(assignedSupplier.cariad, N''), N'təyin edilməyib'))
                    ),
                    (
                        N'assigned_supplier_mismatch',
                        CASE WHEN latest.SupplierId <> ISNULL(product.idtedaukcu, 0) THEN 1 ELSE 0 END,
                        CONCAT(N'Son alış carisi: ', COALESCE(NULLIF(lastSupplier.cariad, N''), CONCAT(N'#', latest.SupplierId)),
                               N'; məhsul kartı: ', COALESCE(NULLIF(assignedSupplier.cariad, N''), N'təyin edilməyib'))
                    )
                ) issue(Code, HasIssue, Detail)
                WHERE ISNULL(product.aktiv, 1) = 1
                  AND
                  (
                      @SupplierId <= 0
                      OR ISNULL(product.idtedaukcu, 0) = @SupplierId
                      OR EXISTS
                      (
                          SELECT 1
                          FROM RecentSupplierPurchases selectedPurchase
                          WHERE selectedPurchase.ProductId = stats.ProductId
                            AND selectedPurchase.SupplierId = @SupplierId
                      )
                  )
                  AND issue.HasIssue = 1
            ), RankedSupplierIssues AS
            (
                SELECT
                    Code, Id, ProductId, InvoiceId, InvoiceType, MovementId,
                    Subject, SupplierName, Reference, Detail, Amount, OccurredAt, UserName,
                    COUNT_BIG(*) OVER (PARTITION BY Code) AS TotalCount,
                    SUM(Amount) OVER (PARTITION BY Code) AS TotalAmount,
                    ROW_NUMBER() OVER (PARTITION BY Code ORDER BY Amount DESC, Subject, Id) AS RowNumber
                FROM SupplierIssues
            )
            SELECT Code, TotalCount, TotalAmount, Id, ProductId, InvoiceId, InvoiceType, MovementId,
                   Subject, SupplierName, Reference, Detail, Amount, OccurredAt, UserName
            FROM RankedSupplierIssues
            WHERE (@IssueCode = N'' OR Code = @IssueCode)
              AND RowNumber > @SampleOffset
              AND RowNumber <= @SampleOffset + @SampleSize
            ORDER BY Code, RowNumber
            OPTION (RECOMPILE);

            WITH OperationIssues AS
            (
                SELECT
                    N'purchase_missing_price' AS Code,
                    movement.id AS Id,
                    movement.idmal AS ProductId,
                    movement.idqaime AS InvoiceId,
                    movement.idqaimetipi AS InvoiceType,
                    movement.id AS MovementId,
                    COALESCE(NULLIF(product.mehsul, N''), NULLIF(movement.mehsulad, N''), CONCAT(N'Məhsul #', movement.idmal)) AS Subject,
                    COALESCE(NULLIF(productSupplier.cariad, N''), N'') AS SupplierName,
                    CONCAT(COALESCE(NULLIF(movement.nomre, N''), CONVERT(nvarchar(30), movement.idqaime)),
                           CASE WHEN ISNULL(movement.barkod, N'') = N'' THEN N'' ELSE CONCAT(N' • ', movement.barkod) END) AS Reference,
                    CONCAT(N'Alış miqdarı ', CONVERT(nvarchar(40), ISNULL(movement.giren, ISNULL(movement.miqdar, 0))),
                           N'; alış qiyməti 0 AZN') AS Detail,
                    CAST(0 AS decimal(18,2)) AS Amount,
                    movement.tarix1 AS OccurredAt,
                    COALESCE(NULLIF(appUser.istifadeci, N''), NULLIF(appUser.adsoyad, N''), N'') AS UserName
                FROM dbo.malhereket movement
                LEFT JOIN dbo.mehsul product ON product.id = movement.idmal
                LEFT JOIN dbo.cariler productSupplier ON productSupplier.id = product.idtedaukcu
                LEFT JOIN dbo.istifadeciler appUser ON appUser.id = movement.idistifadeci
                WHERE movement.idqaimetipi = 1
                  AND (@SupplierId <= 0 OR ISNULL(movement.idcari, 0) = @SupplierId)
                  AND movement.tarix1 >= @StartDate
                  AND movement.tarix1 < @EndExclusive
                  AND ISNULL(movement.girenqiymet, 0) <= 0
                  AND ISNULL(movement.menfetqiymet, 0) <= 0

                UNION ALL

                SELECT
                    N'empty_invoice', invoice.id, 0, invoice.id, invoice.idqaimetip, 0,
                    CASE invoice.idqaimetip
                        WHEN 1 THEN N'Alış fakturası'
                        WHEN 2 THEN N'Alış qaytarma'
                        WHEN 5 THEN N'Satış fakturası'
                        WHEN 6 THEN N'Satış qaytarma'
                        ELSE N'Faktura' END,
                    N'',
                    COALESCE(NULLIF(invoice.nomre, N''), CONVERT(nvarchar(30), invoice.id)),
                    CONCAT(N'Sənəd məbləği ', CONVERT(nvarchar(40), ISNULL(invoice.yekunmebleg, 0)), N' AZN; məhsul sətri yoxdur'),
                    CAST(ABS(ISNULL(invoice.yekunmebleg, 0)) AS decimal(18,2)),
                    invoice.tarix1,
                    COALESCE(NULLIF(appUser.istifadeci, N''), NULLIF(appUser.adsoyad, N''), N'')
                FROM dbo.Qaimeler invoice
                LEFT JOIN dbo.istifadeciler appUser ON appUser.id = invoice.idistifadeci
                WHERE invoice.idqaimetip IN (1, 2, 5, 6)
                  AND (@SupplierId <= 0 OR ISNULL(invoice.idcari, 0) = @SupplierId)
                  AND invoice.tarix1 >= @StartDate
                  AND invoice.tarix1 < @EndExclusive
                  AND NOT EXISTS
                  (
                      SELECT 1 FROM dbo.malhereket movement
                      WHERE movement.idqaime = invoice.id
                        AND movement.idqaimetipi = invoice.idqaimetip
                  )

                UNION ALL

                SELECT
                    N'orphan_product_line', movement.id, movement.idmal, movement.idqaime, movement.idqaimetipi, movement.id,
                    COALESCE(NULLIF(movement.mehsulad, N''), CONCAT(N'Məhsul #', movement.idmal)),
                    N'',
                    COALESCE(NULLIF(movement.nomre, N''), CONVERT(nvarchar(30), movement.idqaime)),
                    CONCAT(N'Məhsul ID ', movement.idmal, N' üçün kart tapılmadı'),
                    CAST(ABS(ISNULL(movement.miqdar, 0) * ISNULL(movement.qiymet, 0)) AS decimal(18,2)),
                    movement.tarix1,
                    COALESCE(NULLIF(appUser.istifadeci, N''), NULLIF(appUser.adsoyad, N''), N'')
                FROM dbo.malhereket movement
                LEFT JOIN dbo.mehsul product ON product.id = movement.idmal
                LEFT JOIN dbo.istifadeciler appUser ON appUser.id = movement.idistifadeci
                WHERE movement.idqaimetipi IN (1, 2, 5, 6)
                  AND (@SupplierId <= 0 OR ISNULL(movement.idcari, 0) = @SupplierId)
                  AND movement.tarix1 >= @StartDate
                  AND movement.tarix1 < @EndExclusive
                  AND product.id IS NULL

                UNION ALL

                SELECT
                    N'zero_quantity_line', movement.id, movement.idmal, movement.idqaime, movement.idqaimetipi, movement.id,
                    COALESCE(NULLIF(product.mehsul, N''), NULLIF(movement.mehsulad, N''), CONCAT(N'Məhsul #', movement.idmal)),
                    COALESCE(NULLIF(productSupplier.cariad, N''), N''),
                    COALESCE(NULLIF(movement.nomre, N''), CONVERT(nvarchar(30), movement.idqaime)),
                    N'Əməliyyat sətrinin miqdarı 0-dır',
                    CAST(0 AS decimal(18,2)),
                    movement.tarix1,
                    COALESCE(NULLIF(appUser.istifadeci, N''), NULLIF(appUser.adsoyad, N''), N'')
                FROM dbo.malhereket movement
                LEFT JOIN dbo.mehsul product ON product.id = movement.idmal
                LEFT JOIN dbo.cariler productSupplier ON productSupplier.id = product.idtedaukcu
                LEFT JOIN dbo.istifadeciler appUser ON appUser.id = movement.idistifadeci
                WHERE movement.idqaimetipi IN (1, 2, 5, 6)
                  AND
                  (
                      @SupplierId <= 0
                      OR ISNULL(movement.idcari, 0) = @SupplierId
                      OR ISNULL(product.idtedaukcu, 0) = @SupplierId
                  )
                  AND movement.tarix1 >= @StartDate
                  AND movement.tarix1 < @EndExclusive
                  AND ISNULL(movement.miqdar, 0) = 0
                  AND ISNULL(movement.giren, 0) = 0
                  AND ISNULL(movement.cixan, 0) = 0

                UNION ALL

                SELECT
                    N'suspicious_operation_quantity', movement.id, movement.idmal, movement.idqaime, movement.idqaimetipi, movement.id,
                    COALESCE(NULLIF(product.mehsul, N''), NULLIF(movement.mehsulad, N''), CONCAT(N'Məhsul #', movement.idmal)),
                    COALESCE(NULLIF(productSupplier.cariad, N''), N''),
                    CONCAT(COALESCE(NULLIF(movement.nomre, N''), CONVERT(nvarchar(30), movement.idqaime)),
                           CASE WHEN ISNULL(movement.barkod, N'') = N'' THEN N'' ELSE CONCAT(N' • ', movement.barkod) END),
                    CONCAT(N'Miqdar ', CONVERT(nvarchar(40), ISNULL(movement.miqdar, 0)),
                           N'; girən ', CONVERT(nvarchar(40), ISNULL(movement.giren, 0)),
                           N'; çıxan ', CONVERT(nvarchar(40), ISNULL(movement.cixan, 0))),
                    CAST(quantityCheck.SuspiciousQuantity AS decimal(18,2)),
                    movement.tarix1,
                    COALESCE(NULLIF(appUser.istifadeci, N''), NULLIF(appUser.adsoyad, N''), N'')
                FROM dbo.malhereket movement
                LEFT JOIN dbo.mehsul product ON product.id = movement.idmal
                LEFT JOIN dbo.cariler productSupplier ON productSupplier.id = product.idtedaukcu
                LEFT JOIN dbo.istifadeciler appUser ON appUser.id = movement.idistifadeci
                CROSS APPLY
                (
                    SELECT MAX(quantity.Value) AS SuspiciousQuantity
                    FROM
                    (
                        VALUES
                            (ABS(CAST(ISNULL(movement.miqdar, 0) AS decimal(38,4)))),
                            (ABS(CAST(ISNULL(movement.giren, 0) AS decimal(38,4)))),
                            (ABS(CAST(ISNULL(movement.cixan, 0) AS decimal(38,4))))
                    ) quantity(Value)
                ) quantityCheck
                WHERE movement.tarix1 >= @StartDate
                  AND movement.tarix1 < @EndExclusive
                  AND
                  (
                      @SupplierId <= 0
                      OR ISNULL(movement.idcari, 0) = @SupplierId
                      OR ISNULL(product.idtedaukcu, 0) = @SupplierId
                  )
                  AND quantityCheck.SuspiciousQuantity >= @SuspiciousQuantityThreshold
            ), RankedOperationIssues AS
            (
                SELECT
                    Code, Id, ProductId, InvoiceId, InvoiceType, MovementId,
                    Subject, SupplierName, Reference, Detail, Amount, OccurredAt, UserName,
                    COUNT_BIG(*) OVER (PARTITION BY Code) AS TotalCount,
                    SUM(Amount) OVER (PARTITION BY Code) AS TotalAmount,
                    ROW_NUMBER() OVER (PARTITION BY Code ORDER BY Amount DESC, OccurredAt DESC, Id DESC) AS RowNumber
                FROM OperationIssues
            )
            SELECT Code, TotalCount, TotalAmount, Id, ProductId, InvoiceId, InvoiceType, MovementId,
                   Subject, SupplierName, Reference, Detail, Amount, OccurredAt, UserName
            FROM RankedOperationIssues
            WHERE (@IssueCode = N'' OR Code = @IssueCode)
              AND RowNumber > @SampleOffset
              AND RowNumber <= @SampleOffset + @SampleSize
            ORDER BY Code, RowNumber
            OPTION (RECOMPILE);
            """;

        /// <summary>
        /// Pages active products that have no row in dbo.malhereket at all, searching name, barcode
        /// and supplier name. COUNT_BIG(*) OVER () is evaluated before OFFSET, so every returned
        /// row carries the count of all matches; a page past the end returns no rows, and the
        /// caller then reports a total of 0. Columns this list has no data for are returned as zero
        /// or NULL. A supplier id of 1 or below, or one that matches no dbo.cariler row, comes back
        /// as 0. Sorting by name, then id, keeps pages stable.
        /// </summary>
        private const string UnusedProductsSql = """
            SELECT
                COUNT_BIG(*) OVER () AS TotalCount,
                product.id AS Id,
                COALESCE(NULLIF(product.mehsul, N''), CONCAT(N'Məhsul #', product.id)) AS Name,
                ISNULL(product.barkod, N'') AS Barcode,
                CASE WHEN ISNULL(product.idtedaukcu, 0) > 1 AND supplier.id IS NOT NULL
                     THEN product.idtedaukcu ELSE 0 END AS SupplierId,
                COALESCE(NULLIF(supplier.cariad, N''), N'') AS SupplierName,
                CAST(ISNULL(product.qalan, 0) AS decimal(18,3)) AS CurrentStock,
                CAST(ISNULL(product.aqiymet, 0) AS decimal(18,4)) AS PurchasePrice,
                CAST(ISNULL(product.sqiymet, 0) AS decimal(18,4)) AS SalePrice,
                CAST(CASE WHEN ISNULL(product.qalan, 0) > 0
                          THEN ISNULL(product.qalan, 0) * ISNULL(product.aqiymet, 0)
                          ELSE 0 END AS decimal(18,2)) AS InventoryCost,
                CAST(0 AS decimal(18,3)) AS TotalEntryQuantity,
                CAST(NULL AS datetime) AS FirstEntryAt,
                CAST(NULL AS datetime) AS LastEntryAt
            FROM dbo.mehsul product
            LEFT JOIN dbo.cariler supplier ON supplier.id = product.idtedaukcu
            WHERE ISNULL(product.aktiv, 1) = 1
              AND NOT EXISTS
              (
                  SELECT 1
                  FROM dbo.malhereket movement
                  WHERE movement.idmal = product.id
              )
              AND
              (
                  @Search = N''
                  OR ISNULL(product.mehsul, N'') LIKE @SearchLike
                  OR ISNULL(product.barkod, N'') LIKE @SearchLike
                  OR ISNULL(supplier.cariad, N'') LIKE @SearchLike
              )
            ORDER BY Name, product.id
            OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY
            OPTION (RECOMPILE);
            """;

        /// <summary>
        /// Shared CTE chain, with no final statement, that both dead-product queries extend. A
        /// product qualifies when it is active, has qalan above zero and has at least one entry
        /// line (giren &gt; 0, type not 6, silinme 0). It must also either have a total type-5
        /// quantity of zero or less, giving 'inactive', or have net type-5 minus type-6 sales in
        /// the analysis window above 0 and at most the slow threshold, giving 'slow_moving'.
        /// Example: all-time sales of 40 and recent net 2 give slow_moving, while recent net 0
        /// excludes the product. InventoryCost is qalan times aqiymet, or 0 when qalan is not
        /// positive.
        /// </summary>
        private const string DeadProductsCteSql = """
            WITH EntrySummary AS
            (
                SELECT
                    movement.idmal AS ProductId,
                    CAST(SUM(ISNULL(movement.giren, 0)) AS decimal(18,3)) AS TotalEntryQuantity,
                    MIN(movement.tarix1) AS FirstEntryAt,
                    MAX(movement.tarix1) AS LastEntryAt
                FROM dbo.malhereket movement
                WHERE ISNULL(movement.giren, 0) > 0
                  AND ISNULL(movement.idqaimetipi, 0) <> 6
                  AND ISNULL(movement.silinme, 0) = 0
                GROUP BY movement.idmal
            ),
            RecentSales AS
            (
                SELECT
                    movement.idmal AS ProductId,
                    CAST(SUM(CASE
                        WHEN movement.idqaimetipi = 5 THEN ISNULL(movement.miqdar, 0)
                        WHEN movement.idqaimetipi = 6 THEN -ISNULL(movement.miqdar, 0)
                        ELSE 0
                    END) AS decimal(18,3)) AS NetSoldQuantity
                FROM dbo.malhereket movement
                WHERE movement.idqaimetipi IN (5, 6)
                  AND movement.tarix1 >= @AnalysisStart
                  AND movement.tarix1 < @AnalysisEnd
                  AND ISNULL(movement.silinme, 0) = 0
                GROUP BY movement.idmal
            ),
            AllTimeSales AS
            (
                SELECT
                    movement.idmal AS ProductId,
                    CAST(SUM(CASE WHEN movement.idqaimetipi = 5
                                  THEN ISNULL(movement.miqdar, 0) ELSE 0 END) AS decimal(18,3)) AS TotalSoldQuantity,
                    MAX(CASE WHEN movement.idqaimetipi = 5
                             AND ISNULL(movement.miqdar, 0) > 0
                             THEN movement.tarix1 END) AS LastSaleAt
                FROM dbo.malhereket movement
                WHERE movement.idqaimetipi = 5
                  AND ISNULL(movement.silinme, 0) = 0
                GROUP BY movement.idmal
            ),
            DeadProducts AS
            (
                SELECT
                    product.id AS Id,
                    COALESCE(NULLIF(product.mehsul, N''), CONCAT(N'Məhsul #', product.id)) AS Name,
                    ISNULL(product.barkod, N'') AS Barcode,
                    CASE WHEN ISNULL(product.idtedaukcu, 0) > 1 AND supplier.id IS NOT NULL
                         THEN product.idtedaukcu ELSE 0 END AS SupplierId,
                    COALESCE(NULLIF(supplier.cariad, N''), N'') AS SupplierName,
                    CASE WHEN ISNULL(product.idqrub, 0) > 0 AND productGroup.id IS NOT NULL
                         THEN product.idqrub ELSE 0 END AS GroupId,
                    CASE WHEN ISNULL(product.idqrub, 0) > 0 AND productGroup.id IS NOT NULL
                         THEN COALESCE(NULLIF(productGroup.qrubad, N''), N'(Adsız qrup)')
                         ELSE N'(Qrup təyin edilməyib)' END AS GroupName,
                    CAST(ISNULL(product.qalan, 0) AS decimal(18,3)) AS CurrentStock,
                    CAST(ISNULL(product.aqiymet, 0) AS decimal(18,4)) AS PurchasePrice,
                    CAST(ISNULL(product.sqiymet, 0) AS decimal(18,4)) AS SalePrice,
                    CAST(CASE WHEN ISNULL(product.qalan, 0) > 0
                              THEN ISNULL(product.qalan, 0) * ISNULL(product.aqiymet, 0)
                              ELSE 0 END AS decimal(18,2)) AS InventoryCost,
                    entries.TotalEntryQuantity,
                    entries.FirstEntryAt,
                    entries.LastEntryAt,
                    CASE WHEN ISNULL(allSales.TotalSoldQuantity, 0) <= 0
                         THEN N'inactive' ELSE N'slow_moving' END AS ActivityStatus,
                    CAST(CASE WHEN ISNULL(recent.NetSoldQuantity, 0) > 0
                              THEN recent.NetSoldQuantity ELSE 0 END AS decimal(18,3)) AS RecentSoldQuantity,
                    CAST(ISNULL(allSales.TotalSoldQuantity, 0) AS decimal(18,3)) AS TotalSoldQuantity,
                    allSales.LastSaleAt
                FROM dbo.mehsul product
                INNER JOIN EntrySummary entries ON entries.ProductId = product.id
                LEFT JOIN RecentSales recent ON recent.ProductId = product.id
                LEFT JOIN AllTimeSales allSales ON allSales.ProductId = product.id
                LEFT JOIN dbo.cariler supplier ON supplier.id = product.idtedaukcu
                LEFT JOIN dbo.mehsulqrub productGroup ON productGroup.id = product.idqrub
                WHERE ISNULL(product.aktiv, 1) = 1
                  AND ISNULL(product.qalan, 0) > 0
                  AND
                  (
                      ISNULL(allSales.TotalSoldQuantity, 0) <= 0
                      OR
                      (
                          ISNULL(recent.NetSoldQuantity, 0) > 0
                          AND ISNULL(recent.NetSoldQuantity, 0) <= @SlowSalesQuantityThreshold
                      )
                  )
            )
            """;

        private const string DeadProductsSql = DeadProductsCteSql + """
            ,
            FilteredDeadProducts AS
            (
                SELECT
                    COUNT_BIG(*) OVER () AS TotalCount,
                    dead.*
                FROM DeadProducts dead
                WHERE
                (
                    @Search = N''
                    OR dead.Name LIKE @SearchLike
                    OR dead.Barcode LIKE @SearchLike
                    OR dead.SupplierName LIKE @SearchLike
                )
                AND
                (
                    (@SupplierId > 1 AND dead.SupplierId = @SupplierId)
                    OR
                    (@SupplierId <= 1 AND
                        (
                            @SupplierScope = N'all'
                            OR (@SupplierScope = N'with_supplier' AND dead.SupplierId > 1)
                            OR (@SupplierScope = N'without_supplier' AND dead.SupplierId <= 1)
                        )
                    )
                )
                AND
                (
                    @ActivityScope = N'all'
                    OR (@ActivityScope = N'inactive' AND dead.ActivityStatus = N'inactive')
                    OR (@ActivityScope = N'slow_moving' AND dead.ActivityStatus = N'slow_moving')
                )
            ),
            PagedDeadProducts AS
            (
                SELECT *
                FROM FilteredDeadProducts
                ORDER BY Name, Id
                OFFSET @Offset ROWS FETCH NEXT @PageSize ROWS ONLY
            )
            SELECT
                dead.TotalCount,
                dead.Id,
                dead.Name,
                dead.Barcode,
                dead.SupplierId,
                dead.SupplierName,
                dead.CurrentStock,
                dead.PurchasePrice,
                dead.SalePrice,
                dead.InventoryCost,
                dead.TotalEntryQuantity,
                dead.FirstEntryAt,
                dead.LastEntryAt,
                dead.ActivityStatus,
                dead.RecentSoldQuantity,
                dead.TotalSoldQuantity,
                dead.LastSaleAt,
                lastActivity.LastActivityAt,
                lastActivity.LastActivityQuantity,
                lastActivity.LastActivityPrice
            FROM PagedDeadProducts dead
            OUTER APPLY
            (
                SELECT TOP (1)
                    movement.tarix1 AS LastActivityAt,
                    CAST(ISNULL(movement.giren, 0) AS decimal(18,3)) AS LastActivityQuantity,
                    CAST(COALESCE(
                        NULLIF(movement.girenqiymet, 0),
                        NULLIF(movement.menfetqiymet, 0),
                        0
                    ) AS decimal(18,4)) AS LastActivityPrice
                FROM dbo.malhereket movement
                WHERE movement.idmal = dead.Id
                  AND ISNULL(movement.giren, 0) > 0
                  AND ISNULL(movement.idqaimetipi, 0) <> 6
                  AND ISNULL(movement.silinme, 0) = 0
                  AND (dead.SupplierId <= 1 OR movement.idqaimetipi = 1)
                ORDER BY movement.id DESC
            ) lastActivity
            ORDER BY dead.Name, dead.Id
            OPTION (RECOMPILE);
            """;

        /// <summary>
        /// Materialises the dead-product set once into #DeadProductsOverview, so the per-supplier
        /// and per-group aggregates read the same rows without re-running the CTE chain. The two
        /// aggregates come back as two result sets, in that order. The WITH clause binds to the
        /// SELECT INTO, which is why the temp table is filled first. Supplier rows list real
        /// suppliers first by inventory cost, then the single supplier-less row with SupplierId 0.
        /// Group rows sort by their count of inactive products. The table is dropped at the end of
        /// the batch.
        /// </summary>
        private const string DeadProductsOverviewSql = DeadProductsCteSql + """

            SELECT *
            INTO #DeadProductsOverview
            FROM DeadProducts;

            SELECT
                SupplierId,
                CASE WHEN SupplierId > 1
                     THEN COALESCE(NULLIF(MAX(SupplierName), N''), CONCAT(N'Tədarükçü #', SupplierId))
                     ELSE N'Tədarükçüsüz' END AS SupplierName,
                COUNT_BIG(*) AS ProductCount,
                CAST(SUM(InventoryCost) AS decimal(18,2)) AS TotalInventoryCost,
                SUM(CASE WHEN ActivityStatus = N'inactive' THEN 1 ELSE 0 END) AS InactiveCount,
                SUM(CASE WHEN ActivityStatus = N'slow_moving' THEN 1 ELSE 0 END) AS SlowMovingCount,
                CAST(SUM(CASE WHEN ActivityStatus = N'inactive' THEN InventoryCost ELSE 0 END) AS decimal(18,2)) AS InactiveInventoryCost,
                CAST(SUM(CASE WHEN ActivityStatus = N'slow_moving' THEN InventoryCost ELSE 0 END) AS decimal(18,2)) AS SlowMovingInventoryCost
            FROM #DeadProductsOverview
            GROUP BY SupplierId
            ORDER BY CASE WHEN SupplierId > 1 THEN 0 ELSE 1 END,
                     TotalInventoryCost DESC,
                     SupplierName;

            SELECT
                GroupId,
                COALESCE(NULLIF(MAX(GroupName), N''), N'(Qrup təyin edilməyib)') AS GroupName,
                COUNT_BIG(*) AS ProductCount,
                CAST(SUM(InventoryCost) AS decimal(18,2)) AS TotalInventoryCost,
                SUM(CASE WHEN ActivityStatus = N'inactive' THEN 1 ELSE 0 END) AS InactiveCount,
                SUM(CASE WHEN ActivityStatus = N'slow_moving' THEN 1 ELSE 0 END) AS SlowMovingCount,
                CAST(SUM(CASE WHEN ActivityStatus = N'inactive' THEN InventoryCost ELSE 0 END) AS decimal(18,2)) AS InactiveInventoryCost,
                CAST(SUM(CASE WHEN ActivityStatus = N'slow_moving' THEN InventoryCost ELSE 0 END) AS decimal(18,2)) AS SlowMovingInventoryCost
            FROM #DeadProductsOverview
            GROUP BY GroupId
            ORDER BY InactiveCount DESC,
                     InactiveInventoryCost DESC,
                     GroupName;

            DROP TABLE #DeadProductsOverview;
            """;

        /// <summary>
        /// Opens a connection to the database the caller names. Each load creates and disposes its
        /// own connection.
        /// </summary>
        private readonly IDbConnectionFactory _connectionFactory;
        /// <summary>
        /// Holds finished reports and pages under string keys that embed the trimmed, lower-cased
        /// database name, so different databases never share entries.
        /// </summary>
        private readonly IMemoryCache _cache;
        /// <summary>
        /// Supplies sales-line issues, which MapSalesIssue turns into the same row shape as the SQL
        /// results.
        /// </summary>
        private readonly ProfitReportDataService _profitReportDataService;

        /// <summary>
        /// One map per result type holds the load task currently running for each cache key, so
        /// concurrent misses on the same key await a single query. Each awaiting caller removes the
        /// entry once its own await ends, whether the load succeeded, failed or the caller was
        /// cancelled.
        /// </summary>
        private readonly ConcurrentDictionary<string, Task<SystemCheckReport>> _inflight = new();
        private readonly ConcurrentDictionary<string, Task<IReadOnlyList<SystemCheckResult>>> _supplierInflight = new();
        private readonly ConcurrentDictionary<string, Task<ProductActivityPage>> _productActivityInflight = new();
        private readonly ConcurrentDictionary<string, Task<DeadProductOverview>> _deadProductOverviewInflight = new();
        private readonly ConcurrentDictionary<string, Task<SystemCheckIssuePage>> _issuePageInflight = new();

        public SystemCheckReportService(
            IDbConnectionFactory connectionFactory,
            IMemoryCache cache,
            ProfitReportDataService profitReportDataService)
        {
            _connectionFactory = connectionFactory;
            _cache = cache;
            _profitReportDataService = profitReportDataService;
        }

        /// <summary>
        /// Returns the daily report for one calendar day. A forced refresh bypasses both the cache
        /// and the in-flight map and loads with the caller's token. Otherwise a cache hit returns
        /// at once, and a miss joins or starts the shared load for the key.
        /// </summary>
        public async Task<SystemCheckReport> GetAsync(
            string database,
            DateTime date,
            bool forceRefresh,
            CancellationToken cancellationToken)
        {
            // Only the date part matters, so any time on the same day maps to the same cache key
            // and the same SQL range.
            var checkedDate = date.Date;
            // Example: database " Shop " and any time on day D give system-check:shop: followed by
            // D in yyyyMMdd form, so names that differ only in case or padding share one entry.
            var cacheKey = $"system-check:{database.Trim().ToLowerInvariant()}:{checkedDate:yyyyMMdd}";

            if (forceRefresh)
            {
                // Removing the entry first means a failed reload leaves no stale report behind;
                // the next normal call then loads again.
                _cache.Remove(cacheKey);
                var refreshedReport = await LoadAsync(database, checkedDate, cancellationToken);
                _cache.Set(cacheKey, refreshedReport, CacheDuration);
                return refreshedReport;
            }

            // The null check guards against an entry stored under this key with a null value,
            // which TryGetValue would report as found.
            if (_cache.TryGetValue(cacheKey, out SystemCheckReport? cachedReport) && cachedReport != null)
            {
                return cachedReport;
            }

            // The shared load runs with CancellationToken.None, so one caller cancelling cannot
            // abort a query that other callers are waiting on.
            var loadTask = _inflight.GetOrAdd(cacheKey, _ =>
                LoadAsync(database, checkedDate, CancellationToken.None));

            try
            {
                // WaitAsync ends only this caller's wait on cancellation while the shared query
                // keeps running. A faulted load rethrows here for every waiter.
                var report = await loadTask.WaitAsync(cancellationToken);
                // Every successful waiter writes the same report object to the cache, and each
                // write restarts the five-minute expiry.
                _cache.Set(cacheKey, report, CacheDuration);
                return report;
            }
            finally
            {
                // The KeyValuePair overload removes the entry only if it still holds this exact
                // task, so a newer load stored under the same key is left in place. After a
                // failure, the removal lets the next call start a new load instead of rethrowing
                // the old exception.
                _inflight.TryRemove(new KeyValuePair<string, Task<SystemCheckReport>>(cacheKey, loadTask));
            }
        }

        /// <summary>
        /// Returns the non-info checks for one supplier over a date range, with up to twelve
        /// samples each. There is no forced-refresh path, so a repeat within five minutes for the
        /// same database, supplier and dates returns the cached list.
        /// </summary>
        public async Task<IReadOnlyList<SystemCheckResult>> GetSupplierImpactChecksAsync(
            string database,
            int supplierId,
            DateTime startDate,
            DateTime endDate,
            CancellationToken cancellationToken)
        {
            // The SQL treats idcari and idtedaukcu values of 1 or below as no supplier, so such
            // ids select nothing here. These calls return an empty array without touching the
            // cache or the database.
            if (supplierId <= 1)
            {
                return Array.Empty<SystemCheckResult>();
            }

            // Both ends are truncated to whole days before they enter the key and the query, so
            // times within the same days share one entry.
            var supplierStartDate = startDate.Date;
            var supplierEndDate = endDate.Date;
            // The key holds both dates, so ranges that share an end but differ in start are cached
            // separately, even though their supplier lookback is the same.
            var cacheKey =
                $"supplier-impact-check:{database.Trim().ToLowerInvariant()}:{supplierId}:{supplierStartDate:yyyyMMdd}:{supplierEndDate:yyyyMMdd}";

            if (_cache.TryGetValue(cacheKey, out IReadOnlyList<SystemCheckResult>? cachedChecks)
                && cachedChecks != null)
            {
                return cachedChecks;
            }

            // Shared load without the caller's token, as in GetAsync, so one cancelled request
            // does not stop the query for others.
            var loadTask = _supplierInflight.GetOrAdd(cacheKey, _ =>
                LoadSupplierImpactChecksAsync(
                    database,
                    supplierId,
                    supplierStartDate,
                    supplierEndDate,
                    CancellationToken.None));

            try
            {
                var checks = await loadTask.WaitAsync(cancellationToken);
                _cache.Set(cacheKey, checks, CacheDuration);
                return checks;
            }
            finally
            {
                _supplierInflight.TryRemove(
                    new KeyValuePair<string, Task<IReadOnlyList<SystemCheckResult>>>(cacheKey, loadTask));
            }
        }

        /// <summary>
        /// Products that never appear in dbo.malhereket. This path never forces a refresh and
        /// leaves the dead-product filters at their defaults, which still appear in the cache key
        /// as all:0:all.
        /// </summary>
        public Task<ProductActivityPage> GetUnusedProductsAsync(
            string database,
            int page,
            int pageSize,
            string? search,
            CancellationToken cancellationToken)
            => GetProductActivityPageAsync(database, "no_movements", page, pageSize, search, false, cancellationToken);

        /// <summary>
        /// Dead-product page with no supplier or activity filter. Through the defaults of
        /// GetProductActivityPageAsync, it shares cache entries with the filtered overload called
        /// with 'all', 0 and 'all'.
        /// </summary>
        public Task<ProductActivityPage> GetDeadProductsAsync(
            string database,
            int page,
            int pageSize,
            string? search,
            bool forceRefresh,
            CancellationToken cancellationToken)
            => GetProductActivityPageAsync(
                database,
                "dead_products",
                page,
                pageSize,
                search,
                forceRefresh,
                cancellationToken);

        /// <summary>
        /// Filtered dead-product page. Unknown scope strings are normalised to 'all' and negative
        /// supplier ids to 0 before they reach the cache key and the SQL, so bad values widen the
        /// result instead of failing. Callers that must reject such values call the IsSupported
        /// methods first.
        /// </summary>
        public Task<ProductActivityPage> GetDeadProductsAsync(
            string database,
            int page,
            int pageSize,
            string? search,
            string supplierScope,
            int supplierId,
            string activityScope,
            bool forceRefresh,
            CancellationToken cancellationToken)
            => GetProductActivityPageAsync(
                database,
                "dead_products",
                page,
                pageSize,
                search,
                forceRefresh,
                cancellationToken,
                NormalizeDeadProductScope(supplierScope),
                Math.Max(0, supplierId),
                NormalizeDeadProductActivityScope(activityScope));

        /// <summary>
        /// Accepts exactly the trimmed, case-insensitive values that NormalizeDeadProductScope
        /// keeps. Null or blank input returns false here, even though normalisation would turn it
        /// into 'all'.
        /// </summary>
        public bool IsSupportedDeadProductScope(string? value)
        {
            var scope = value?.Trim().ToLowerInvariant();
            return scope is "all" or "with_supplier" or "without_supplier";
        }

        /// <summary>
        /// Same rule for activity scopes: only all, inactive and slow_moving, after trimming and
        /// lower-casing, are accepted; null is rejected.
        /// </summary>
        public bool IsSupportedDeadProductActivityScope(string? value)
        {
            var scope = value?.Trim().ToLowerInvariant();
            return scope is "all" or "inactive" or "slow_moving";
        }

        /// <summary>
        /// Dead-product totals by supplier and by product group for the whole database. There is no
        /// search or paging, so the key holds only the database name, and results follow the same
        /// refresh, cache and shared-load pattern as the daily report.
        /// </summary>
        public async Task<DeadProductOverview> GetDeadProductOverviewAsync(
            string database,
            bool forceRefresh,
            CancellationToken cancellationToken)
        {
            var cacheKey = "dead-product-overview:" + database.Trim().ToLowerInvariant();
            // A forced refresh removes the entry, loads with the caller's token and stores the
            // fresh overview without consulting the in-flight map.
            if (forceRefresh)
            {
                _cache.Remove(cacheKey);
                var refreshed = await LoadDeadProductOverviewAsync(database, cancellationToken);
                _cache.Set(cacheKey, refreshed, CacheDuration);
                return refreshed;
            }

            if (_cache.TryGetValue(cacheKey, out DeadProductOverview? cached) && cached != null)
            {
                return cached;
            }

            // Concurrent misses await one overview load that runs without any caller's token.
            var loadTask = _deadProductOverviewInflight.GetOrAdd(cacheKey, _ =>
                LoadDeadProductOverviewAsync(database, CancellationToken.None));
            try
            {
                var overview = await loadTask.WaitAsync(cancellationToken);
                _cache.Set(cacheKey, overview, CacheDuration);
                return overview;
            }
            finally
            {
                // Removes only this exact task, so a newer overview load started under the same
                // key is kept.
                _deadProductOverviewInflight.TryRemove(
                    new KeyValuePair<string, Task<DeadProductOverview>>(cacheKey, loadTask));
            }
        }

        /// <summary>
        /// Common path for both product-activity lists. Inputs are normalised before the key is
        /// built, so requests that differ only in out-of-range page numbers, page sizes, or search
        /// spacing or case share one entry. Example: page 0 with pageSize 500 becomes page 1 of 100
        /// rows.
        /// </summary>
        private async Task<ProductActivityPage> GetProductActivityPageAsync(
            string database,
            string kind,
            int page,
            int pageSize,
            string? search,
            bool forceRefresh,
            CancellationToken cancellationToken,
            string deadProductScope = "all",
            int supplierId = 0,
            string deadProductActivityScope = "all")
        {
            var safePage = Math.Max(1, page);
            var safePageSize = Math.Clamp(pageSize, 1, 100);
            // A null search becomes empty, which the SQL treats as no filter.
            var cleanSearch = search?.Trim() ?? string.Empty;
            // The key lower-cases the search while the query receives it in its original case, so
            // searches that differ only in case return whichever result was cached first within
            // five minutes.
            var cacheKey =
                $"product-activity:{kind}:{database.Trim().ToLowerInvariant()}:{deadProductScope}:{supplierId}:{deadProductActivityScope}:{safePage}:{safePageSize}:{cleanSearch.ToLowerInvariant()}";

            // The forced path loads directly with the caller's token and overwrites the entry for
            // this exact key; other pages and searches keep their cached values.
            if (forceRefresh)
            {
                _cache.Remove(cacheKey);
                var refreshed = await LoadProductActivityPageAsync(
                    database,
                    kind,
                    safePage,
                    safePageSize,
                    cleanSearch,
                    deadProductScope,
                    supplierId,
                    deadProductActivityScope,
                    cancellationToken);
                _cache.Set(cacheKey, refreshed, CacheDuration);
                return refreshed;
            }

            if (_cache.TryGetValue(cacheKey, out ProductActivityPage? cached) && cached != null)
            {
                return cached;
            }

            // Concurrent misses for the same page share one load, which runs with
            // CancellationToken.None.
            var loadTask = _productActivityInflight.GetOrAdd(cacheKey, _ =>
                LoadProductActivityPageAsync(
                    database,
                    kind,
                    safePage,
                    safePageSize,
                    cleanSearch,
                    deadProductScope,
                    supplierId,
                    deadProductActivityScope,
                    CancellationToken.None));
            try
            {
                // Each waiter stops on its own token; a failed load rethrows to every waiter and
                // is not cached.
                var result = await loadTask.WaitAsync(cancellationToken);
                _cache.Set(cacheKey, result, CacheDuration);
                return result;
            }
            finally
            {
                _productActivityInflight.TryRemove(
                    new KeyValuePair<string, Task<ProductActivityPage>>(cacheKey, loadTask));
            }
        }

        /// <summary>
        /// Only codes with a Definitions entry can be paged. The lookup trims the code and ignores
        /// case, and null or blank codes return false without touching the dictionary.
        /// </summary>
        public bool IsSupportedIssueCode(string code)
            => !string.IsNullOrWhiteSpace(code) && Definitions.ContainsKey(code.Trim());

        /// <summary>
        /// Pages the rows of one check for one day. The offset and size go to the SQL and to the
        /// sales service, so each page is a fresh query for rows beyond the offset, not a slice of
        /// the cached daily report.
        /// </summary>
        public async Task<SystemCheckIssuePage> GetIssuePageAsync(
            string database,
            DateTime date,
            string code,
            int page,
            int pageSize,
            bool forceRefresh,
            CancellationToken cancellationToken)
        {
            var cleanCode = code.Trim();
            // Validation runs before any cache or database access, so an unknown code throws
            // ArgumentException straight to the caller.
            if (!IsSupportedIssueCode(cleanCode))
            {
                throw new ArgumentException("Yoxlama kodu düzgün deyil.", nameof(code));
            }

            var checkedDate = date.Date;
            var safePage = Math.Max(1, page);
            var safePageSize = Math.Clamp(pageSize, 1, 100);
            // The code part is lower-cased, so requests for NEGATIVE_STOCK and negative_stock
            // share one entry; the SQL match is done with the trimmed code as given.
            var cacheKey =
                $"system-check-issue:{database.Trim().ToLowerInvariant()}:{checkedDate:yyyyMMdd}:{cleanCode.ToLowerInvariant()}:{safePage}:{safePageSize}";

            if (forceRefresh)
            {
                _cache.Remove(cacheKey);
                var refreshed = await LoadIssuePageAsync(
                    database,
                    checkedDate,
                    cleanCode,
                    safePage,
                    safePageSize,
                    cancellationToken);
                _cache.Set(cacheKey, refreshed, CacheDuration);
                return refreshed;
            }

            if (_cache.TryGetValue(cacheKey, out SystemCheckIssuePage? cachedPage) && cachedPage != null)
            {
                return cachedPage;
            }

            // Shared load per page key, started without the caller's token so that other waiters
            // are not cancelled with it.
            var loadTask = _issuePageInflight.GetOrAdd(cacheKey, _ =>
                LoadIssuePageAsync(
                    database,
                    checkedDate,
                    cleanCode,
                    safePage,
                    safePageSize,
                    CancellationToken.None));

            try
            {
                var issuePage = await loadTask.WaitAsync(cancellationToken);
                _cache.Set(cacheKey, issuePage, CacheDuration);
                return issuePage;
            }
            finally
            {
                _issuePageInflight.TryRemove(
                    new KeyValuePair<string, Task<SystemCheckIssuePage>>(cacheKey, loadTask));
            }
        }

        /// <summary>
        /// Runs every check for a single day with two samples per check and derives the report
        /// status from the severity totals.
        /// </summary>
        private async Task<SystemCheckReport> LoadAsync(
            string database,
            DateTime checkedDate,
            CancellationToken cancellationToken)
        {
            // Start and end are both the checked day, so invoice-line checks cover that day only.
            // Supplier checks look back from the same day over the 90-day window, and supplierId 0
            // disables every supplier filter.
            var checks = await LoadChecksAsync(
                database,
                checkedDate,
                checkedDate,
                supplierId: 0,
                supplierStartDate: checkedDate.AddDays(-(SupplierLookbackDays - 1)),
                issueCode: string.Empty,
                sampleOffset: 0,
                sampleSize: OverviewSampleSize,
                cancellationToken);

            // The counts add up rows, not checks: two critical checks with 4 and 1 rows give
            // criticalCount 5.
            var criticalCount = checks
                .Where(check => check.Severity == "critical")
                .Sum(check => check.Count);
            var warningCount = checks
                .Where(check => check.Severity == "warning")
                .Sum(check => check.Count);
            var infoCount = checks
                .Where(check => check.Severity == "info")
                .Sum(check => check.Count);

            // Status is critical if any critical row exists, else warning if any warning row
            // exists, else healthy. Info rows never change it and are left out of
            // TotalProblemCount. GeneratedAt uses the server's local clock.
            return new SystemCheckReport
            {
                CheckedDate = checkedDate,
                GeneratedAt = DateTimeOffset.Now,
                Status = criticalCount > 0 ? "critical" : warningCount > 0 ? "warning" : "healthy",
                Summary = new SystemCheckSummary
                {
                    CriticalCount = criticalCount,
                    WarningCount = warningCount,
                    InfoCount = infoCount,
                    TotalProblemCount = criticalCount + warningCount,
                    CheckCount = checks.Count
                },
                Checks = checks
            };
        }

        /// <summary>
        /// Runs the same checks filtered to one supplier over the caller's range. The supplier
        /// lookback is anchored on the end date, not the start.
        /// </summary>
        private async Task<IReadOnlyList<SystemCheckResult>> LoadSupplierImpactChecksAsync(
            string database,
            int supplierId,
            DateTime startDate,
            DateTime endDate,
            CancellationToken cancellationToken)
        {
            var checks = await LoadChecksAsync(
                database,
                startDate,
                endDate,
                supplierId,
                supplierStartDate: endDate.AddDays(-(SupplierLookbackDays - 1)),
                issueCode: string.Empty,
                sampleOffset: 0,
                sampleSize: SupplierSampleSize,
                cancellationToken);
            // Drops checks whose severity is info; in Definitions that is missing_supplier.
            return checks.Where(check => check.Severity != "info").ToArray();
        }

        /// <summary>
        /// Builds one product-activity page from either query, and both receive the same parameter
        /// object. The no-movements query uses only the search and paging values. The analysis
        /// window comes from DateTime.Today at load time, so it follows the server's local date;
        /// the cache key holds no date.
        /// </summary>
        private async Task<ProductActivityPage> LoadProductActivityPageAsync(
            string database,
            string kind,
            int page,
            int pageSize,
            string? search,
            string deadProductScope,
            int supplierId,
            string deadProductActivityScope,
            CancellationToken cancellationToken)
        {
            using var connection = _connectionFactory.CreateConnection(database);
            // Offset example: page 3 with pageSize 25 skips 50 rows. SearchLike wraps the text in
            // % so it matches anywhere. With an empty search, the @Search = N'' branch lets every
            // row through. The command times out after 30 seconds.
            var rows = await connection.QueryAsync<ProductActivityRow>(new CommandDefinition(
                kind == "dead_products" ? DeadProductsSql : UnusedProductsSql,
                new
                {
                    Search = search,
                    SearchLike = $"%{search}%",
                    Offset = (page - 1) * pageSize,
                    PageSize = pageSize,
                    SupplierScope = deadProductScope,
                    SupplierId = supplierId,
                    ActivityScope = deadProductActivityScope,
                    AnalysisStart = DateTime.Today.AddDays(-(ProductActivityWindowDays - 1)),
                    AnalysisEnd = DateTime.Today.AddDays(1),
                    SlowSalesQuantityThreshold
                },
                commandTimeout: 30,
                cancellationToken: cancellationToken));

            // TotalCount comes from the first row because the SQL repeats the full count on each
            // row, so an empty page reports 0.
            var rowArray = rows.ToArray();
            return new ProductActivityPage
            {
                Page = page,
                PageSize = pageSize,
                TotalCount = rowArray.FirstOrDefault()?.TotalCount ?? 0,
                Items = rowArray.Select(row => new ProductActivityProduct
                {
                    Id = row.Id,
                    Name = row.Name,
                    Barcode = row.Barcode,
                    SupplierId = row.SupplierId,
                    SupplierName = row.SupplierName,
                    CurrentStock = row.CurrentStock,
                    PurchasePrice = row.PurchasePrice,
                    SalePrice = row.SalePrice,
                    InventoryCost = row.InventoryCost,
                    TotalEntryQuantity = row.TotalEntryQuantity,
                    FirstEntryAt = row.FirstEntryAt,
                    LastEntryAt = row.LastEntryAt,
                    LastActivityAt = row.LastActivityAt,
                    LastActivityQuantity = row.LastActivityQuantity,
                    LastActivityPrice = row.LastActivityPrice,
                    ActivityStatus = row.ActivityStatus,
                    RecentSoldQuantity = row.RecentSoldQuantity,
                    TotalSoldQuantity = row.TotalSoldQuantity,
                    LastSaleAt = row.LastSaleAt
                }).ToArray()
            };
        }

        /// <summary>
        /// Loads the dead-product overview. The analysis parameters use the same window and
        /// threshold as the paged list, so on the same day the overview totals describe the same
        /// product set as the unfiltered list.
        /// </summary>
        private async Task<DeadProductOverview> LoadDeadProductOverviewAsync(
            string database,
            CancellationToken cancellationToken)
        {
            using var connection = _connectionFactory.CreateConnection(database);
            using var grid = await connection.QueryMultipleAsync(new CommandDefinition(
                DeadProductsOverviewSql,
                new
                {
                    AnalysisStart = DateTime.Today.AddDays(-(ProductActivityWindowDays - 1)),
                    AnalysisEnd = DateTime.Today.AddDays(1),
                    SlowSalesQuantityThreshold
                },
                commandTimeout: 30,
                cancellationToken: cancellationToken));

            // Result sets must be read in the order the SQL returns them: suppliers first, then
            // groups.
            var supplierRows = (await grid.ReadAsync<DeadProductSupplierRow>()).ToArray();
            var groupRows = (await grid.ReadAsync<DeadProductGroupRow>()).ToArray();
            // Only real suppliers, with an id above 1, become supplier summaries. The SQL maps
            // every supplier-less product to SupplierId 0, so at most one row is left for
            // withoutSupplier.
            var suppliers = supplierRows
                .Where(row => row.SupplierId > 1)
                .Select(row => new DeadProductSupplierSummary
                {
                    SupplierId = row.SupplierId,
                    SupplierName = row.SupplierName,
                    ProductCount = row.ProductCount,
                    TotalInventoryCost = row.TotalInventoryCost,
                    InactiveCount = row.InactiveCount,
                    SlowMovingCount = row.SlowMovingCount,
                    InactiveInventoryCost = row.InactiveInventoryCost,
                    SlowMovingInventoryCost = row.SlowMovingInventoryCost
                })
                .ToArray();
            var withoutSupplier = supplierRows.FirstOrDefault(row => row.SupplierId <= 1);

            // Overall totals sum every supplier row, including the supplier-less one, so
            // TotalCount equals WithSupplierCount plus WithoutSupplierCount. Groups keep the order
            // the SQL gave them.
            return new DeadProductOverview
            {
                TotalCount = supplierRows.Sum(row => row.ProductCount),
                TotalInventoryCost = supplierRows.Sum(row => row.TotalInventoryCost),
                InactiveCount = supplierRows.Sum(row => row.InactiveCount),
                SlowMovingCount = supplierRows.Sum(row => row.SlowMovingCount),
                InactiveInventoryCost = supplierRows.Sum(row => row.InactiveInventoryCost),
                SlowMovingInventoryCost = supplierRows.Sum(row => row.SlowMovingInventoryCost),
                WithSupplierCount = suppliers.Sum(row => row.ProductCount),
                WithSupplierInventoryCost = suppliers.Sum(row => row.TotalInventoryCost),
                WithoutSupplierCount = withoutSupplier?.ProductCount ?? 0,
                WithoutSupplierInventoryCost = withoutSupplier?.TotalInventoryCost ?? 0,
                WithoutSupplierInactiveCount = withoutSupplier?.InactiveCount ?? 0,
                WithoutSupplierSlowMovingCount = withoutSupplier?.SlowMovingCount ?? 0,
                WithoutSupplierInactiveInventoryCost = withoutSupplier?.InactiveInventoryCost ?? 0,
                WithoutSupplierSlowMovingInventoryCost = withoutSupplier?.SlowMovingInventoryCost ?? 0,
                Suppliers = suppliers,
                Groups = groupRows.Select(row => new DeadProductGroupSummary
                {
                    GroupId = row.GroupId,
                    GroupName = row.GroupName,
                    ProductCount = row.ProductCount,
                    TotalInventoryCost = row.TotalInventoryCost,
                    InactiveCount = row.InactiveCount,
                    SlowMovingCount = row.SlowMovingCount,
                    InactiveInventoryCost = row.InactiveInventoryCost,
                    SlowMovingInventoryCost = row.SlowMovingInventoryCost
                }).ToArray()
            };
        }

        /// <summary>
        /// Maps any input other than with_supplier or without_supplier, after trimming and
        /// lower-casing, to 'all'. Null also becomes 'all', because a null string falls through to
        /// the discard arm.
        /// </summary>
        private static string NormalizeDeadProductScope(string? value)
        {
            return value?.Trim().ToLowerInvariant() switch
            {
                "with_supplier" => "with_supplier",
                "without_supplier" => "without_supplier",
                _ => "all"
            };
        }

        /// <summary>
        /// Same normalisation for activity scope: only inactive and slow_moving survive, and
        /// everything else, null included, becomes 'all'.
        /// </summary>
        private static string NormalizeDeadProductActivityScope(string? value)
        {
            return value?.Trim().ToLowerInvariant() switch
            {
                "inactive" => "inactive",
                "slow_moving" => "slow_moving",
                _ => "all"
            };
        }

        /// <summary>
        /// Loads one page of one check. The SQL filters to the code and pages by RowNumber, so
        /// checks holds at most this code, and the case-insensitive match picks it out. When no row
        /// matches, the page has TotalCount 0 and no items.
        /// </summary>
        private async Task<SystemCheckIssuePage> LoadIssuePageAsync(
            string database,
            DateTime checkedDate,
            string code,
            int page,
            int pageSize,
            CancellationToken cancellationToken)
        {
            // Example: page 2 with pageSize 20 gives sampleOffset 20, so the SQL returns RowNumber
            // 21 to 40 of that code.
            var checks = await LoadChecksAsync(
                database,
                checkedDate,
                checkedDate,
                supplierId: 0,
                supplierStartDate: checkedDate.AddDays(-(SupplierLookbackDays - 1)),
                issueCode: code,
                sampleOffset: (page - 1) * pageSize,
                sampleSize: pageSize,
                cancellationToken);
            var check = checks.FirstOrDefault(item =>
                string.Equals(item.Code, code, StringComparison.OrdinalIgnoreCase));

            return new SystemCheckIssuePage
            {
                Page = page,
                PageSize = pageSize,
                TotalCount = check?.Count ?? 0,
                Items = check?.Items ?? Array.Empty<SystemCheckItem>()
            };
        }

        /// <summary>
        /// Shared loader for the daily report, the supplier view and issue pages. It collects SQL
        /// rows and sales rows into one list, groups them by Code and turns each group into a
        /// SystemCheckResult.
        /// </summary>
        private async Task<IReadOnlyList<SystemCheckResult>> LoadChecksAsync(
            string database,
            DateTime startDate,
            DateTime endDate,
            int supplierId,
            DateTime supplierStartDate,
            string issueCode,
            int sampleOffset,
            int sampleSize,
            CancellationToken cancellationToken)
        {
            var rows = new List<SystemCheckSqlRow>();

            // The connection and the reader are disposed at the end of this block, before the
            // sales service is called. EndExclusive is the day after endDate, so the whole end day
            // is included. SampleSize is clamped to 1..100 for the SQL only; BuildCheck and the
            // sales service receive sampleSize as passed, which all callers keep within that
            // range.
            using (var connection = _connectionFactory.CreateConnection(database))
            using (var grid = await connection.QueryMultipleAsync(new CommandDefinition(
                SystemCheckSql,
                new
                {
                    StartDate = startDate.Date,
                    EndExclusive = endDate.Date.AddDays(1),
                    SupplierStartDate = supplierStartDate.Date,
                    SupplierLookbackDays,
                    SupplierId = Math.Max(0, supplierId),
                    SuspiciousQuantityThreshold,
                    IssueCode = issueCode,
                    SampleOffset = Math.Max(0, sampleOffset),
                    SampleSize = Math.Clamp(sampleSize, 1, 100)
                },
                commandTimeout: 40,
                cancellationToken: cancellationToken)))
            {
                // First result set: product-card checks. Only active products with at least one
                // dbo.malhereket row are tested. Each product expands through CROSS APPLY VALUES
                // into nine candidate rows, one per code, and those with HasIssue 1 survive.
                // Duplicate barcodes are counted after trimming among such products and joined on
                // the trimmed value; the grouped CTE has one row per barcode, so the join never
                // multiplies products. sale_below_purchase_price amount example: aqiymet 10,
                // sqiymet 8 and qalan 5 give 10.
                rows.AddRange(await grid.ReadAsync<SystemCheckSqlRow>());
                // Second result set: supplier-purchase checks over [SupplierStartDate,
                // EndExclusive). Type-1 lines with idcari above 1 are grouped per product and
                // supplier, so SupplierCount is the number of distinct suppliers. The latest
                // supplier has the newest line, with ties going to the higher id. A card without a
                // supplier always mismatches, because ISNULL gives 0 and every latest id exceeds
                // 1. A supplier filter keeps products assigned to that supplier or bought from it
                // in the window.
                rows.AddRange(await grid.ReadAsync<SystemCheckSqlRow>());
                // Third result set: invoice-line checks over [StartDate, EndExclusive), a UNION
                // ALL of five codes whose column names come from the first branch.
                // purchase_missing_price needs both price columns at or below zero. empty_invoice
                // needs no line with the same invoice id and type, and orphan_product_line needs
                // no product card. zero_quantity_line needs miqdar, giren and cixan all zero or
                // NULL. suspicious_operation_quantity takes the largest absolute value of those
                // three, for any type. Rows rank by Amount, then newest OccurredAt, then Id, all
                // descending.
                rows.AddRange(await grid.ReadAsync<SystemCheckSqlRow>());
            }

            // Sales issues come from a separate service with the same range, supplier, code and
            // paging arguments. Their rows are mapped into the SQL row shape so that one grouping
            // step handles both.
            var salesRows = await _profitReportDataService.GetSalesDataIssuesAsync(
                database,
                startDate,
                endDate,
                sampleSize,
                supplierId,
                issueCode,
                sampleOffset,
                cancellationToken);

            rows.AddRange(salesRows.Select(MapSalesIssue));

            // Grouping is case-insensitive, as Definitions is. Checks are ordered critical,
            // warning, info, then unknown severities; within a severity, the larger count comes
            // first, then the title.
            return rows
                .GroupBy(row => row.Code, StringComparer.OrdinalIgnoreCase)
                .Select(group => BuildCheck(group, sampleSize))
                .Where(check => check.Count > 0)
                .OrderBy(check => SeverityOrder(check.Severity))
                .ThenByDescending(check => check.Count)
                .ThenBy(check => check.Title)
                .ToArray();
        }

        /// <summary>
        /// Turns one code's rows into a result. The SQL repeats the window totals on every row, so
        /// the first row gives the full count and amount. When TotalCount is 0, the number of rows
        /// in the group is used instead. Codes without a Definitions entry become warnings with
        /// generic text.
        /// </summary>
        private static SystemCheckResult BuildCheck(
            IGrouping<string, SystemCheckSqlRow> group,
            int sampleSize)
        {
            var first = group.First();
            var definition = Definitions.TryGetValue(group.Key, out var knownDefinition)
                ? knownDefinition
                : new CheckDefinition(
                    "warning",
                    "Yoxlanmalı məlumat",
                    "Hesabat nəticələrinə təsir edə bilər.",
                    "Məlumatı yoxlayın və lazım olduqda düzəldin.",
                    "Məlumat");

            // Items keeps at most sampleSize rows in the order they arrived, which for SQL rows is
            // RowNumber order.
            return new SystemCheckResult
            {
                Code = group.Key,
                Category = definition.Category,
                Severity = definition.Severity,
                Title = definition.Title,
                Count = first.TotalCount > 0 ? first.TotalCount : group.LongCount(),
                TotalAmount = first.TotalAmount,
                Impact = definition.Impact,
                Action = definition.Action,
                Items = group.Take(sampleSize).Select(BuildItem).ToArray()
            };
        }

        /// <summary>
        /// Copies a row into the API item and adds TargetKind, which decides which screen the item
        /// links to.
        /// </summary>
        private static SystemCheckItem BuildItem(SystemCheckSqlRow row)
        {
            return new SystemCheckItem
            {
                Id = row.Id,
                IssueCode = row.Code,
                TargetKind = ResolveTargetKind(row),
                ProductId = row.ProductId,
                InvoiceId = row.InvoiceId,
                InvoiceType = row.InvoiceType,
                MovementId = row.MovementId,
                Subject = row.Subject,
                SupplierName = row.SupplierName,
                Reference = row.Reference,
                Detail = row.Detail,
                Amount = row.Amount,
                OccurredAt = row.OccurredAt,
                UserName = row.UserName
            };
        }

        /// <summary>
        /// Chooses where an item leads. Product-level codes with a product id go to the stock count
        /// or the product card. Anything else with an invoice id goes to the invoice, editable only
        /// for types 1 and 2. Example: purchase_missing_price has a product id but is in neither
        /// list, so on type 1 it becomes invoice_edit; empty_invoice of type 5 becomes
        /// invoice_view.
        /// </summary>
        private static string ResolveTargetKind(SystemCheckSqlRow row)
        {
            if (row.ProductId > 0)
            {
                // Quantity problems lead to a stock count rather than to the product card.
                if (row.Code is "negative_stock" or "suspicious_stock_quantity")
                {
                    return "stock_count";
                }

                if (row.Code is "missing_purchase_price" or "missing_sale_price"
                    or "sale_below_purchase_price" or "equal_purchase_sale_price"
                    or "duplicate_barcode" or "sale_missing_cost"
                    or "missing_supplier" or "missing_unit"
                    or "multiple_purchase_suppliers" or "assigned_supplier_mismatch"
                    or "sold_below_cost")
                {
                    return "product_edit";
                }
            }

            // Product-card rows carry InvoiceId 0 from the SQL, so a product code without a
            // product id ends here as none.
            if (row.InvoiceId <= 0)
            {
                return "none";
            }

            // Orphan lines, which have no product card, always resolve to invoice_view, even on
            // type 1 or 2 invoices.
            return row.InvoiceType is 1 or 2 && row.Code != "orphan_product_line"
                ? "invoice_edit"
                : "invoice_view";
        }

        /// <summary>
        /// Adapts a sales-service row to the SQL row shape. Id reuses MovementId and InvoiceType is
        /// fixed at 5, so a row without a listed code and product id resolves to invoice_view. The
        /// detail text depends on the code: sale_missing_cost states quantity and net price, and
        /// every other code states cost, net price and their difference. Numbers are formatted with
        /// the current culture.
        /// </summary>
        private static SystemCheckSqlRow MapSalesIssue(SalesDataIssueRow row)
        {
            return new SystemCheckSqlRow
            {
                Code = row.Code,
                TotalCount = row.TotalCount,
                TotalAmount = row.TotalAmount,
                Id = row.MovementId,
                ProductId = row.ProductId,
                InvoiceId = row.InvoiceId,
                InvoiceType = 5,
                MovementId = row.MovementId,
                Subject = row.ProductName,
                SupplierName = row.SupplierName,
                Reference = JoinReference(row.Barcode, row.InvoiceNumber),
                Detail = row.Code == "sale_missing_cost"
                    ? $"{row.Quantity:n3} ədəd {row.NetPrice:n2} AZN qiymətə satılıb, maya dəyəri 0-dır."
                    : $"Maya {row.CostPrice:n2} AZN, net satış {row.NetPrice:n2} AZN, fərq {row.Amount:n2} AZN.",
                Amount = row.Amount,
                OccurredAt = row.OccurredAt,
                UserName = row.UserName
            };
        }

        /// <summary>
        /// Joins the trimmed barcode and invoice number with " • ", skipping blank or null parts.
        /// Example: a blank barcode and invoice number S-7 give S-7, and both blank give an empty
        /// string.
        /// </summary>
        private static string JoinReference(string barcode, string invoiceNumber)
        {
            var parts = new[] { barcode?.Trim(), invoiceNumber?.Trim() }
                .Where(value => !string.IsNullOrWhiteSpace(value));
            return string.Join(" • ", parts);
        }

        /// <summary>
        /// Sort rank for severities; any unrecognised string ranks 3, after info.
        /// </summary>
        private static int SeverityOrder(string severity)
        {
            return severity switch
            {
                "critical" => 0,
                "warning" => 1,
                "info" => 2,
                _ => 3
            };
        }

        /// <summary>
        /// Positional order matters: every Definitions entry and the BuildCheck fallback pass
        /// severity, title, impact, action and category in this sequence.
        /// </summary>
        private sealed record CheckDefinition(
            string Severity,
            string Title,
            string Impact,
            string Action,
            string Category);

        /// <summary>
        /// Dapper maps the fifteen columns of each SystemCheckSql result set onto these properties
        /// by name, so a property with no same-named column keeps its default. MapSalesIssue also
        /// builds instances directly.
        /// </summary>
        private sealed class SystemCheckSqlRow
        {
            public string Code { get; init; } = string.Empty;
            /// <summary>
            /// Count of all rows for this code, repeated on each row by the window function.
            /// </summary>
            public long TotalCount { get; init; }
            /// <summary>
            /// Sum of Amount over every row of this code, not only the sampled ones.
            /// </summary>
            public decimal TotalAmount { get; init; }
            /// <summary>
            /// Row identity: the product id, movement id or invoice id, depending on the check.
            /// </summary>
            public int Id { get; init; }
            public int ProductId { get; init; }
            public int InvoiceId { get; init; }
            public int InvoiceType { get; init; }
            public int MovementId { get; init; }
            public string Subject { get; init; } = string.Empty;
            public string SupplierName { get; init; } = string.Empty;
            public string Reference { get; init; } = string.Empty;
            public string Detail { get; init; } = string.Empty;
            public decimal Amount { get; init; }
            /// <summary>
            /// NULL for product-card checks, which have no event time.
            /// </summary>
            public DateTime? OccurredAt { get; init; }
            public string UserName { get; init; } = string.Empty;
        }

        /// <summary>
        /// Shared by both product-activity queries. The no-movements query has no LastActivity or
        /// GroupId columns, so those properties stay at their defaults.
        /// </summary>
        private sealed class ProductActivityRow
        {
            public long TotalCount { get; init; }
            public int Id { get; init; }
            public string Name { get; init; } = string.Empty;
            public string Barcode { get; init; } = string.Empty;
            public int SupplierId { get; init; }
            public string SupplierName { get; init; } = string.Empty;
            public decimal CurrentStock { get; init; }
            public decimal PurchasePrice { get; init; }
            public decimal SalePrice { get; init; }
            public decimal InventoryCost { get; init; }
            public decimal TotalEntryQuantity { get; init; }
            public DateTime? FirstEntryAt { get; init; }
            public DateTime? LastEntryAt { get; init; }
            public DateTime? LastActivityAt { get; init; }
            public decimal LastActivityQuantity { get; init; }
            public decimal LastActivityPrice { get; init; }
            /// <summary>
            /// Default kept only when a query returns no ActivityStatus column; both queries shown
            /// here select that column.
            /// </summary>
            public string ActivityStatus { get; init; } = "inactive";
            public decimal RecentSoldQuantity { get; init; }
            public decimal TotalSoldQuantity { get; init; }
            public DateTime? LastSaleAt { get; init; }
        }

        /// <summary>
        /// Maps the first overview result set; SupplierId 0 marks the supplier-less row.
        /// </summary>
        private sealed class DeadProductSupplierRow
        {
            public int SupplierId { get; init; }
            public string SupplierName { get; init; } = string.Empty;
            public long ProductCount { get; init; }
            public decimal TotalInventoryCost { get; init; }
            public long InactiveCount { get; init; }
            public long SlowMovingCount { get; init; }
            public decimal InactiveInventoryCost { get; init; }
            public decimal SlowMovingInventoryCost { get; init; }
        }

        /// <summary>
        /// Maps the second overview result set. GroupId 0 holds products with no group, or with a
        /// group id that matches no dbo.mehsulqrub row.
        /// </summary>
        private sealed class DeadProductGroupRow
        {
            public int GroupId { get; init; }
            public string GroupName { get; init; } = string.Empty;
            public long ProductCount { get; init; }
            public decimal TotalInventoryCost { get; init; }
            public long InactiveCount { get; init; }
            public long SlowMovingCount { get; init; }
            public decimal InactiveInventoryCost { get; init; }
            public decimal SlowMovingInventoryCost { get; init; }
        }
    }
}
