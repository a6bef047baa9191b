/*
 * Holds one immutable set of accounting figures: sales and their payment split, purchases, cost
 * and profit, cash, bank and account movements, receivables and payables, and stock counts and
 * values. It only carries values. Every figure is supplied by whoever builds the object, and
 * nothing here derives one figure from another.
 */
using gallaro.Helper;
using Dapper;

namespace gallaro.Services;

/// <summary>
/// Every property is init-only, so it can be set only in an object initializer and a built result
/// cannot change afterwards. Money and quantities are decimal, while the counts are int.
/// </summary>
public sealed class AccountingSummaryResult
{
    public DateTime StartDate { get; init; }
    public DateTime EndDate { get; init; }
    public decimal Sales { get; init; }
    public decimal SalesReturns { get; init; }
    public decimal NetSales { get; init; }
    public int SaleCount { get; init; }
    public decimal SoldQuantity { get; init; }
    public decimal AverageReceipt { get; init; }
    public decimal CashSales { get; init; }
    public decimal BankSales { get; init; }
    public decimal BonusSales { get; init; }
    public decimal UnpaidSales { get; init; }

    public decimal Purchases { get; init; }
    public decimal PurchaseReturns { get; init; }
    public decimal NetPurchases { get; init; }
    public decimal SoldCost { get; init; }
    public decimal GrossProfit { get; init; }
    public decimal OtherExpenses { get; init; }
    public decimal EstimatedResult { get; init; }

    public decimal CustomerPaymentsReceived { get; init; }
    public decimal CustomerPaymentsPaid { get; init; }
    public decimal OtherCashIncome { get; init; }
    public decimal CashMovementNet { get; init; }
    public decimal BankMovementNet { get; init; }
    public decimal Receivables { get; init; }
    public decimal Payables { get; init; }
    public int ReceivableCount { get; init; }
    public int PayableCount { get; init; }

    public int ActiveProductCount { get; init; }
    public int StockedProductCount { get; init; }
    public int NegativeProductCount { get; init; }
    public decimal StockQuantity { get; init; }
    public decimal StockPurchaseValue { get; init; }
}
