/*
 * What StoreAssistantAnalyticsDataService loads for one database and day: the result sets of its
 * AnalyticsSql batch (daily and hourly totals, product, supplier and current-account rows, the
 * cashier and seller procedure rows) plus the dead-product, supplier-stock and group-sales figures
 * of the other report services. The insights, questions, campaign-suggestion and today services
 * read it; the row classes carry the batch's column names so Dapper maps them by name.
 */
namespace gallaro.Services;

public sealed class StoreAssistantAnalyticsSnapshot
{
    public DateTime AnalysisDate { get; init; }
    public DateTimeOffset GeneratedAt { get; init; }
    public DateTime DataFrom { get; init; }
    public DateTime DataTo { get; init; }
    public int CurrentHour { get; init; }
    public IReadOnlyList<AssistantDailyRow> DailyRows { get; init; } = Array.Empty<AssistantDailyRow>();
    public IReadOnlyList<AssistantHourlyRow> HourlyRows { get; init; } = Array.Empty<AssistantHourlyRow>();
    public IReadOnlyList<AssistantProductInsightRow> TopProducts { get; init; } = Array.Empty<AssistantProductInsightRow>();
    public IReadOnlyList<AssistantProductInsightRow> WeakProducts { get; init; } = Array.Empty<AssistantProductInsightRow>();
    public IReadOnlyList<AssistantProductInsightRow> LossProducts { get; init; } = Array.Empty<AssistantProductInsightRow>();
    public IReadOnlyList<AssistantProductInsightRow> LowMarginProducts { get; init; } = Array.Empty<AssistantProductInsightRow>();
    public IReadOnlyList<AssistantProductInsightRow> ReturnedProducts { get; init; } = Array.Empty<AssistantProductInsightRow>();
    public IReadOnlyList<AssistantProductInsightRow> TopProfitProducts { get; init; } = Array.Empty<AssistantProductInsightRow>();
    public IReadOnlyList<AssistantSupplierInsightRow> SupplierInsights { get; init; } = Array.Empty<AssistantSupplierInsightRow>();
    public IReadOnlyList<StockBreakdownRow> SupplierStocks { get; init; } = Array.Empty<StockBreakdownRow>();
    public IReadOnlyList<AssistantCurrentAccountRow> CurrentAccounts { get; init; } = Array.Empty<AssistantCurrentAccountRow>();
    public IReadOnlyList<AssistantWorkforceRow> Cashiers { get; init; } = Array.Empty<AssistantWorkforceRow>();
    public IReadOnlyList<AssistantWorkforceRow> Sellers { get; init; } = Array.Empty<AssistantWorkforceRow>();
    public DeadProductOverview DeadProducts { get; init; } = new();
    public IReadOnlyList<GroupSalesSummaryRow> GroupSales { get; init; } = Array.Empty<GroupSalesSummaryRow>();
    public IReadOnlyList<GroupSalesProductRow> StrongestGroupProducts { get; init; } = Array.Empty<GroupSalesProductRow>();
}

/// <summary>
/// One day of the batch's first result set. A day counts as active when anything was sold,
/// returned or paid on it.
/// </summary>
public class AssistantDailyRow
{
    public DateTime Date { get; init; }
    public decimal Sales { get; init; }
    public decimal Returns { get; init; }
    public decimal NetSales { get; init; }
    public decimal Profit { get; init; }
    public decimal CustomerCount { get; init; }
    public decimal ReturnDocuments { get; init; }
    public decimal Cash { get; init; }
    public decimal Bank { get; init; }
    public decimal Bonus { get; init; }
    public decimal LargestSale { get; init; }

    public bool HasActivity =>
        Sales != 0 || Returns != 0 || NetSales != 0 || CustomerCount != 0 || ReturnDocuments != 0
        || Cash != 0 || Bank != 0 || Bonus != 0;

    public AssistantAggregate ToAggregate() => new()
    {
        Sales = Sales,
        Returns = Returns,
        NetSales = NetSales,
        Profit = Profit,
        Cash = Cash,
        Bank = Bank,
        Bonus = Bonus,
        CustomerCount = CustomerCount,
        ReturnDocuments = ReturnDocuments,
        LargestSale = LargestSale,
        HasActivity = HasActivity
    };
}

/// <summary>
/// One hour of one day, from the batch's second result set.
/// </summary>
public sealed class AssistantHourlyRow : AssistantDailyRow
{
    public int Hour { get; init; }
}

/// <summary>
/// Totals of any run of days or hours. Adding sums every amount and keeps the larger LargestSale;
/// dividing by a count gives the average day.
/// </summary>
public sealed class AssistantAggregate
{
    public static AssistantAggregate Empty { get; } = new();

    public decimal Sales { get; init; }
    public decimal Returns { get; init; }
    public decimal NetSales { get; init; }
    public decimal Profit { get; init; }
    public decimal Cash { get; init; }
    public decimal Bank { get; init; }
    public decimal Bonus { get; init; }
    public decimal CustomerCount { get; init; }
    public decimal ReturnDocuments { get; init; }
    public decimal LargestSale { get; init; }
    public bool HasActivity { get; init; }

    public static AssistantAggregate operator +(AssistantAggregate left, AssistantAggregate right) => new()
    {
        Sales = left.Sales + right.Sales,
        Returns = left.Returns + right.Returns,
        NetSales = left.NetSales + right.NetSales,
        Profit = left.Profit + right.Profit,
        Cash = left.Cash + right.Cash,
        Bank = left.Bank + right.Bank,
        Bonus = left.Bonus + right.Bonus,
        CustomerCount = left.CustomerCount + right.CustomerCount,
        ReturnDocuments = left.ReturnDocuments + right.ReturnDocuments,
        LargestSale = Math.Max(left.LargestSale, right.LargestSale),
        HasActivity = left.HasActivity || right.HasActivity
    };

    public static AssistantAggregate operator /(AssistantAggregate value, int count) => count <= 0 ? value : new()
    {
        Sales = value.Sales / count,
        Returns = value.Returns / count,
        NetSales = value.NetSales / count,
        Profit = value.Profit / count,
        Cash = value.Cash / count,
        Bank = value.Bank / count,
        Bonus = value.Bonus / count,
        CustomerCount = value.CustomerCount / count,
        ReturnDocuments = value.ReturnDocuments / count,
        LargestSale = value.LargestSale,
        HasActivity = value.HasActivity
    };
}

/// <summary>
/// One product of the product result sets (top, weak, loss, low-margin, returned, top-profit).
/// </summary>
public sealed class AssistantProductInsightRow
{
    public int ProductId { get; init; }
    public string ProductName { get; init; } = string.Empty;
    public string Barcode { get; init; } = string.Empty;
    public decimal NetQuantity { get; init; }
    public decimal NetSales { get; init; }
    public decimal Cost { get; init; }
    public decimal Profit { get; init; }
    public decimal ReturnQuantity { get; init; }
    public decimal ReturnAmount { get; init; }
    public decimal LossAmount { get; init; }
    public decimal MarginPercent { get; init; }
    public decimal CurrentStock { get; init; }
    public decimal InventoryCost { get; init; }
}

/// <summary>
/// One supplier: sales of its products in the 30 completed days and the 30 before, purchases and
/// the payable balance.
/// </summary>
public sealed class AssistantSupplierInsightRow
{
    public int SupplierId { get; init; }
    public string SupplierName { get; init; } = string.Empty;
    public decimal NetQuantity { get; init; }
    public decimal NetSales { get; init; }
    public decimal Cost { get; init; }
    public decimal Profit { get; init; }
    public decimal MarginPercent { get; init; }
    public decimal ReturnQuantity { get; init; }
    public decimal ReturnAmount { get; init; }
    public decimal LossAmount { get; init; }
    public int SoldProductCount { get; init; }
    public decimal PreviousNetSales { get; init; }
    public decimal PurchaseAmount { get; init; }
    public decimal PayableBalance { get; init; }

    public decimal SalesChange => NetSales - PreviousNetSales;
}

/// <summary>
/// One active current account (cari) with its balance, 30-day movement sums and latest movements.
/// </summary>
public sealed class AssistantCurrentAccountRow
{
    public int AccountId { get; init; }
    public string AccountName { get; init; } = string.Empty;
    public decimal Balance { get; init; }
    public decimal RecentBalanceChange { get; init; }
    public decimal PreviousBalanceChange { get; init; }
    public decimal PaymentsReceived30 { get; init; }
    public decimal PaymentsMade30 { get; init; }
    public decimal Purchases30 { get; init; }
    public decimal Sales30 { get; init; }
    public decimal PurchaseReturns30 { get; init; }
    public decimal SalesReturns30 { get; init; }
    public int MovementCount30 { get; init; }
    public DateTime? LastMovementAt { get; init; }
    public int LastMovementTypeId { get; init; }
    public string LastMovementType { get; init; } = string.Empty;
    public decimal LastMovementAmount { get; init; }
    public DateTime? LastPaymentReceivedAt { get; init; }
    public decimal LastPaymentReceivedAmount { get; init; }
    public DateTime? LastPaymentMadeAt { get; init; }
    public decimal LastPaymentMadeAmount { get; init; }
}

/// <summary>
/// One cashier or seller from the two procedure result sets.
/// </summary>
public sealed class AssistantWorkforceRow
{
    public string Name { get; init; } = string.Empty;
    public decimal NetSales { get; init; }
    public decimal SecondaryAmount { get; init; }
}
