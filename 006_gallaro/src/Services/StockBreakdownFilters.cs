/*
 * The two choices StockBreakdownController maps from its route and query text and hands to
 * StockBreakdownReadService: what the stock is grouped by, and which balances (qalan) are kept.
 */
namespace gallaro.Services;

public enum StockBreakdownDimension
{
    Supplier,
    ProductGroup
}

public enum StockBalanceFilter
{
    All,
    Positive,
    Negative,
    Zero
}
