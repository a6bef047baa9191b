/*
 * Immutable report result shapes, all with init-only properties, so each object is fixed once
 * built. Page types pair a read-only list of rows with paging fields and grand totals.
 * DailyProfitReportSqlRow has the public daily row's columns plus page-wide totals, so one result
 * row can fill both a DailyProfitReportRow and its DailyProfitReportPage. The group summary and
 * product drill-down rows also repeat overall totals on every row. GroupSalesOption is a plain id
 * and name pair.
 */
using Dapper;
using System;
using System.Collections.Generic;

namespace gallaro.Services
{
    /// <summary>
    /// Holds one page of daily rows plus totals. No member here computes HasMore or the totals from
    /// Items, so they hold whatever the creator sets.
    /// </summary>
    public sealed class DailyProfitReportPage
    {
        /// <summary>
        /// Defaults to a shared empty array, so a page built without items still gives an empty
        /// list rather than null.
        /// </summary>
        public IReadOnlyList<DailyProfitReportRow> Items { get; init; } = Array.Empty<DailyProfitReportRow>();

        public int Page { get; init; }

        public int PageSize { get; init; }

        public int TotalCount { get; init; }

        public decimal TotalSales { get; init; }

        public decimal TotalProfit { get; init; }

        public bool HasMore { get; init; }
    }

    public sealed class DailyProfitReportRow
    {
        public DateTime Date { get; init; }

        public decimal Sales { get; init; }

        public decimal Profit { get; init; }
    }

    /// <summary>
    /// Internal, so it never leaves this assembly. It has the three per-day columns of
    /// DailyProfitReportRow plus the three page totals.
    /// </summary>
    internal sealed class DailyProfitReportSqlRow
    {
        public DateTime Date { get; init; }

        public decimal Sales { get; init; }

        public decimal Profit { get; init; }

        /// <summary>
        /// The totals sit on each row, so every row of one result can carry the same values and the
        /// page totals can be read from any one of them.
        /// </summary>
        public int TotalCount { get; init; }

        public decimal TotalSales { get; init; }

        public decimal TotalProfit { get; init; }
    }

    /// <summary>
    /// A single set of realized totals with no paging and no row list.
    /// </summary>
    public sealed class RealizedProfitTotals
    {
        public decimal Sales { get; init; }

        public decimal Returns { get; init; }

        public decimal NetSales { get; init; }

        public decimal Cost { get; init; }

        public decimal Profit { get; init; }

        public decimal Quantity { get; init; }
    }

    /// <summary>
    /// Year and MonthNumber are separate ints. MonthName is an independent string that nothing here
    /// keeps in step with MonthNumber.
    /// </summary>
    public sealed class MonthlyProfitReportRow
    {
        public int Year { get; init; }

        public int MonthNumber { get; init; }

        /// <summary>
        /// Defaults to an empty string so the property is never null unless set to null explicitly.
        /// The other string properties in this file follow the same rule.
        /// </summary>
        public string MonthName { get; init; } = string.Empty;

        public decimal Sales { get; init; }

        public decimal Returns { get; init; }

        public decimal NetSales { get; init; }

        public decimal Profit { get; init; }
    }

    /// <summary>
    /// Same layout as DailyProfitReportPage, but with purchase, sale and profit totals in place of
    /// sales and profit.
    /// </summary>
    public sealed class ProfitReportPage
    {
        public IReadOnlyList<ProfitReportRow> Items { get; init; } = Array.Empty<ProfitReportRow>();

        public int Page { get; init; }

        public int PageSize { get; init; }

        public int TotalCount { get; init; }

        public decimal PurchaseTotal { get; init; }

        public decimal SaleTotal { get; init; }

        public decimal ProfitTotal { get; init; }

        public bool HasMore { get; init; }
    }

    public sealed class ProfitReportRow
    {
        /// <summary>
        /// Nullable, unlike the non-null Date on the daily rows, so a row may carry no date.
        /// </summary>
        public DateTime? Date { get; init; }

        public int ProductId { get; init; }

        public string ProductName { get; init; } = string.Empty;

        public string Barcode { get; init; } = string.Empty;

        public int InvoiceTypeId { get; init; }

        public decimal Quantity { get; init; }

        public decimal PurchasePrice { get; init; }

        public decimal SalePrice { get; init; }

        public decimal PurchaseTotal { get; init; }

        public decimal SaleTotal { get; init; }

        public decimal UnitProfit { get; init; }

        public decimal Profit { get; init; }

        public decimal ProfitPercent { get; init; }
    }

    /// <summary>
    /// Each row describes one flagged record.
    /// </summary>
    public sealed class SalesDataIssueRow
    {
        /// <summary>
        /// The long TotalCount and decimal TotalAmount sit on every row beside that record's own
        /// fields, so a list of these rows carries its aggregate without a wrapper page type.
        /// </summary>
        public long TotalCount { get; init; }

        public decimal TotalAmount { get; init; }

        public int MovementId { get; init; }

        public int InvoiceId { get; init; }

        public DateTime? OccurredAt { get; init; }

        public int ProductId { get; init; }

        public string Code { get; init; } = string.Empty;

        public string ProductName { get; init; } = string.Empty;

        public string SupplierName { get; init; } = string.Empty;

        public string Barcode { get; init; } = string.Empty;

        public string InvoiceNumber { get; init; } = string.Empty;

        public string UserName { get; init; } = string.Empty;

        public decimal Quantity { get; init; }

        public decimal NetPrice { get; init; }

        public decimal CostPrice { get; init; }

        public decimal Amount { get; init; }
    }

    /// <summary>
    /// The only shape in this file with just an id and a name.
    /// </summary>
    public sealed class GroupSalesOption
    {
        public int Id { get; init; }

        public string Name { get; init; } = string.Empty;
    }

    /// <summary>
    /// Holds group rows plus overall figures. The counts are long, and the page has no Page,
    /// PageSize or HasMore members.
    /// </summary>
    public sealed class GroupSalesSummaryPage
    {
        public IReadOnlyList<GroupSalesSummaryRow> Items { get; init; } = Array.Empty<GroupSalesSummaryRow>();

        public long GroupCount { get; init; }

        public long ProductCount { get; init; }

        public decimal SalesQuantity { get; init; }

        public decimal ReturnQuantity { get; init; }

        public decimal NetQuantity { get; init; }

        public decimal SalesAmount { get; init; }

        public decimal ReturnAmount { get; init; }

        public decimal NetSalesAmount { get; init; }

        public decimal CostAmount { get; init; }

        public decimal ProfitAmount { get; init; }
    }

    /// <summary>
    /// Each group row carries its own figures plus the Overall* and TotalGroupCount fields, so a
    /// page can be filled from any row of one result.
    /// </summary>
    public sealed class GroupSalesSummaryRow
    {
        public int GroupId { get; init; }

        public string GroupName { get; init; } = string.Empty;

        public long ProductCount { get; init; }

        public long DocumentCount { get; init; }

        public decimal SalesQuantity { get; init; }

        public decimal ReturnQuantity { get; init; }

        public decimal NetQuantity { get; init; }

        public decimal SalesAmount { get; init; }

        public decimal ReturnAmount { get; init; }

        public decimal NetSalesAmount { get; init; }

        public decimal CostAmount { get; init; }

        public decimal ProfitAmount { get; init; }

        /// <summary>
        /// Long, matching GroupCount on the page, while GroupId stays int.
        /// </summary>
        public long TotalGroupCount { get; init; }

        public long OverallProductCount { get; init; }

        public decimal OverallSalesQuantity { get; init; }

        public decimal OverallReturnQuantity { get; init; }

        public decimal OverallNetQuantity { get; init; }

        public decimal OverallSalesAmount { get; init; }

        public decimal OverallReturnAmount { get; init; }

        public decimal OverallNetSalesAmount { get; init; }

        public decimal OverallCostAmount { get; init; }

        public decimal OverallProfitAmount { get; init; }
    }

    /// <summary>
    /// The product drill-down page. Unlike the group summary page, it has paging fields but no cost
    /// or profit totals.
    /// </summary>
    public sealed class GroupSalesProductPage
    {
        public IReadOnlyList<GroupSalesProductRow> Items { get; init; } = Array.Empty<GroupSalesProductRow>();

        public int Page { get; init; }

        public int PageSize { get; init; }

        /// <summary>
        /// Long, unlike the int TotalCount on the profit pages, so the count can exceed the int
        /// range.
        /// </summary>
        public long TotalCount { get; init; }

        public decimal SalesQuantity { get; init; }

        public decimal ReturnQuantity { get; init; }

        public decimal NetQuantity { get; init; }

        public decimal SalesAmount { get; init; }

        public decimal ReturnAmount { get; init; }

        public decimal NetSalesAmount { get; init; }

        public bool HasMore { get; init; }
    }

    /// <summary>
    /// RemainingQuantity is the only per-product field here with no matching total.
    /// </summary>
    public sealed class GroupSalesProductRow
    {
        public int ProductId { get; init; }

        public string ProductName { get; init; } = string.Empty;

        public string Barcode { get; init; } = string.Empty;

        public string ProductCode { get; init; } = string.Empty;

        public decimal RemainingQuantity { get; init; }

        public long DocumentCount { get; init; }

        public decimal SalesQuantity { get; init; }

        public decimal ReturnQuantity { get; init; }

        public decimal NetQuantity { get; init; }

        public decimal SalesAmount { get; init; }

        public decimal ReturnAmount { get; init; }

        public decimal NetSalesAmount { get; init; }

        /// <summary>
        /// TotalCount and the Total* amounts repeat on each row, in the same way as the Overall*
        /// fields on group rows.
        /// </summary>
        public long TotalCount { get; init; }

        public decimal TotalSalesQuantity { get; init; }

        public decimal TotalReturnQuantity { get; init; }

        public decimal TotalNetQuantity { get; init; }

        public decimal TotalSalesAmount { get; init; }

        public decimal TotalReturnAmount { get; init; }

        public decimal TotalNetSalesAmount { get; init; }

        /// <summary>
        /// Long position of the row within its result, carried as data. Nothing in this file uses
        /// it to compute paging.
        /// </summary>
        public long RowNumber { get; init; }
    }
}
