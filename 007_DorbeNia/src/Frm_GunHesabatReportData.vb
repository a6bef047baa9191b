''' <summary>
''' Bundles one report result; Rows, Summary and Range start as Nothing until assigned, while
''' Campaign and Cashiers are created with each instance.
''' </summary>
Public Class GunHesabatReportData
    Public Property Rows As DataTable
    Public Property Summary As GunHesabatSummary
    Public Property Range As ReportDateRange
    ''' <summary>
    ''' Created empty, so a reader can check IsAvailable or HasActivity without a null test unless a
    ''' caller assigns Nothing.
    ''' </summary>
    Public Property Campaign As New GunHesabatCampaignSummary
    Public Property Cashiers As New List(Of GunHesabatCashierSummary)
End Class

Public Class GunHesabatCampaignSummary
    Public Property IsAvailable As Boolean
    Public Property AppliedCampaignCount As Integer
    Public Property SaleReceiptCount As Integer
    Public Property ReturnOrCancellationCount As Integer
    Public Property NetQuantity As Decimal
    Public Property GrossAmount As Decimal
    Public Property NetSalesAmount As Decimal
    Public Property NetDiscountAmount As Decimal
    Public Property ReversedDiscountAmount As Decimal
    Public Property AverageDiscountPercent As Decimal

    ''' <summary>
    ''' True when either count is positive or when net quantity or net discount is nonzero; the
    ''' &lt;&gt; 0 test lets negative nets count, so with both counts zero and NetQuantity -2 it
    ''' still gives True, while IsAvailable and the amount fields play no part.
    ''' </summary>
    Public ReadOnly Property HasActivity As Boolean
        Get
            Return SaleReceiptCount > 0 OrElse ReturnOrCancellationCount > 0 OrElse NetQuantity <> 0 OrElse NetDiscountAmount <> 0
        End Get
    End Property
End Class

''' <summary>
''' Every total is a plain stored value with nothing derived here, so NetSales, PurchaseNet,
''' GrossProfit and the other results hold only what the caller sets.
''' </summary>
Public Class GunHesabatSummary
    Public Property PeriodDays As Integer
    ''' <summary>
    ''' String properties default to empty rather than Nothing, as StatusTitle, StatusText and the
    ''' cashier Name also do.
    ''' </summary>
    Public Property ReportRange As String = String.Empty
    Public Property SalesTotal As Decimal
    Public Property SalesReturnTotal As Decimal
    Public Property NetSales As Decimal
    Public Property PreviousSalesTotal As Decimal
    Public Property CashSales As Decimal
    Public Property CardSales As Decimal
    Public Property BonusSales As Decimal
    Public Property UnpaidSales As Decimal
    Public Property DiscountTotal As Decimal
    Public Property PurchaseTotal As Decimal
    Public Property PurchaseReturnTotal As Decimal
    Public Property PurchaseNet As Decimal
    Public Property SoldCostTotal As Decimal
    Public Property GrossProfit As Decimal
    Public Property ExpenseTotal As Decimal
    Public Property ProfitAfterExpense As Decimal
    Public Property ProfitMargin As Decimal
    Public Property ReceivableTotal As Decimal
    Public Property PayableTotal As Decimal
    Public Property NetCariBalance As Decimal
    Public Property PartnerIncome As Decimal
    Public Property PartnerPayment As Decimal
    Public Property CashBalance As Decimal
    Public Property CardBalance As Decimal
    Public Property StockPurchaseValue As Decimal
    Public Property StockSaleValue As Decimal
    Public Property StockCollectValue As Decimal
    Public Property StatusTitle As String = String.Empty
    Public Property StatusText As String = String.Empty
End Class

''' <summary>
''' Holds the totals for one named cashier; NetTotal is stored as given, not computed from
''' SalesTotal and ReturnTotal.
''' </summary>
Public Class GunHesabatCashierSummary
    Public Property Name As String = String.Empty
    Public Property SalesTotal As Decimal
    Public Property ReturnTotal As Decimal
    Public Property NetTotal As Decimal
    Public Property CashTotal As Decimal
    Public Property CardTotal As Decimal
    Public Property BonusTotal As Decimal
    Public Property DiscountTotal As Decimal
End Class
