/*
 * Data shapes for stock-health reports, product activity pages and unsold-stock summaries, with no
 * logic of their own. A SystemCheckReport holds a status, a SystemCheckSummary of counts and a
 * list of SystemCheckResult entries, each carrying its own SystemCheckItem rows.
 * SystemCheckIssuePage and ProductActivityPage wrap one page of rows with page number, size and
 * total. DeadProductOverview holds unsold-stock totals and splits them into per-supplier and
 * per-group summaries. Every property is init-only and every list defaults to an empty array, so a
 * property left unset is never null.
 */
namespace gallaro.Services;

public sealed class SystemCheckReport
{
    /// <summary>
    /// Defaults to "healthy" and nothing here derives it from Summary or Checks, so whoever builds
    /// a report must set it to match them, or a report full of critical problems still reads
    /// healthy.
    /// </summary>
    public string Status { get; init; } = "healthy";
    /// <summary>
    /// CheckedDate is a plain DateTime with no offset, while GeneratedAt keeps its offset, so
    /// comparing the two needs an explicit time-zone choice.
    /// </summary>
    public DateTime CheckedDate { get; init; }
    public DateTimeOffset GeneratedAt { get; init; }
    public SystemCheckSummary Summary { get; init; } = new();
    public IReadOnlyList<SystemCheckResult> Checks { get; init; } = Array.Empty<SystemCheckResult>();
}

public sealed class SystemCheckSummary
{
    public long CriticalCount { get; init; }
    public long WarningCount { get; init; }
    public long InfoCount { get; init; }
    /// <summary>
    /// Stored rather than computed, so it can disagree with the three severity counts if they are
    /// set separately.
    /// </summary>
    public long TotalProblemCount { get; init; }
    public int CheckCount { get; init; }
}

public sealed class SystemCheckResult
{
    public string Code { get; init; } = string.Empty;
    public string Category { get; init; } = string.Empty;
    /// <summary>
    /// Defaults to "warning"; the string is not checked against a fixed set of values, so a
    /// misspelt severity passes through as is.
    /// </summary>
    public string Severity { get; init; } = "warning";
    public string Title { get; init; } = string.Empty;
    public string Impact { get; init; } = string.Empty;
    public string Action { get; init; } = string.Empty;
    /// <summary>
    /// Count and TotalAmount are independent of Items, so Items.Count need not equal Count.
    /// </summary>
    public long Count { get; init; }
    public decimal TotalAmount { get; init; }
    public IReadOnlyList<SystemCheckItem> Items { get; init; } = Array.Empty<SystemCheckItem>();
}

public sealed class SystemCheckItem
{
    public int Id { get; init; }
    public string IssueCode { get; init; } = string.Empty;
    /// <summary>
    /// Defaults to "none"; the id fields below stay 0 when they are not set.
    /// </summary>
    public string TargetKind { get; init; } = "none";
    public string Subject { get; init; } = string.Empty;
    public int ProductId { get; init; }
    public int InvoiceId { get; init; }
    public int InvoiceType { get; init; }
    public int MovementId { get; init; }
    public string SupplierName { get; init; } = string.Empty;
    public string Reference { get; init; } = string.Empty;
    public string Detail { get; init; } = string.Empty;
    public string UserName { get; init; } = string.Empty;
    public decimal Amount { get; init; }
    /// <summary>
    /// Null when the item has no time attached.
    /// </summary>
    public DateTime? OccurredAt { get; init; }
}

public sealed class ProductActivityPage
{
    public int Page { get; init; }
    public int PageSize { get; init; }
    /// <summary>
    /// Items holds the rows of one page while TotalCount is a separate long, so Items.Count can be
    /// smaller than TotalCount.
    /// </summary>
    public long TotalCount { get; init; }
    public IReadOnlyList<ProductActivityProduct> Items { get; init; } = Array.Empty<ProductActivityProduct>();
}

public sealed class SystemCheckIssuePage
{
    public int Page { get; init; }
    public int PageSize { get; init; }
    public long TotalCount { get; init; }
    public IReadOnlyList<SystemCheckItem> Items { get; init; } = Array.Empty<SystemCheckItem>();
}

public sealed class ProductActivityProduct
{
    public int Id { get; init; }
    public string Name { get; init; } = string.Empty;
    public string Barcode { get; init; } = string.Empty;
    public int SupplierId { get; init; }
    public string SupplierName { get; init; } = string.Empty;
    public decimal CurrentStock { get; init; }
    public decimal PurchasePrice { get; init; }
    public decimal SalePrice { get; init; }
    /// <summary>
    /// Stored, not worked out from CurrentStock and PurchasePrice, so it keeps whatever value it
    /// was given.
    /// </summary>
    public decimal InventoryCost { get; init; }
    public decimal TotalEntryQuantity { get; init; }
    public DateTime? FirstEntryAt { get; init; }
    public DateTime? LastEntryAt { get; init; }
    /// <summary>
    /// Defaults to "inactive" when not set.
    /// </summary>
    public string ActivityStatus { get; init; } = "inactive";
    public DateTime? LastActivityAt { get; init; }
    public decimal LastActivityQuantity { get; init; }
    public decimal LastActivityPrice { get; init; }
    public decimal RecentSoldQuantity { get; init; }
    public decimal TotalSoldQuantity { get; init; }
    public DateTime? LastSaleAt { get; init; }
}

public sealed class DeadProductOverview
{
    /// <summary>
    /// Nothing here keeps the split counts and costs, or the supplier and group rows, adding up to
    /// these totals.
    /// </summary>
    public long TotalCount { get; init; }
    public decimal TotalInventoryCost { get; init; }
    public long InactiveCount { get; init; }
    public long SlowMovingCount { get; init; }
    public decimal InactiveInventoryCost { get; init; }
    public decimal SlowMovingInventoryCost { get; init; }
    public long WithSupplierCount { get; init; }
    public decimal WithSupplierInventoryCost { get; init; }
    public long WithoutSupplierCount { get; init; }
    public decimal WithoutSupplierInventoryCost { get; init; }
    public long WithoutSupplierInactiveCount { get; init; }
    public long WithoutSupplierSlowMovingCount { get; init; }
    public decimal WithoutSupplierInactiveInventoryCost { get; init; }
    public decimal WithoutSupplierSlowMovingInventoryCost { get; init; }
    public IReadOnlyList<DeadProductSupplierSummary> Suppliers { get; init; } = Array.Empty<DeadProductSupplierSummary>();
    public IReadOnlyList<DeadProductGroupSummary> Groups { get; init; } = Array.Empty<DeadProductGroupSummary>();
}

public sealed class DeadProductSupplierSummary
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

public sealed class DeadProductGroupSummary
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
