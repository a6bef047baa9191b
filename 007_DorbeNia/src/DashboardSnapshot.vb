''' <summary>
''' A plain holder for dashboard figures with no logic of its own. The nullable percentage
''' properties can be Nothing, so readers must handle a missing comparison rather than treat it as
''' zero.
''' </summary>
Public Class DashboardSnapshot
    Public Property DateFrom As Date
    Public Property DateTo As Date

    Public Property SalesTotal As Decimal
    Public Property ProfitTotal As Decimal

    Public Property SalesVsYesterdayPct As Decimal?
    Public Property ProfitVsYesterdayPct As Decimal?

    Public Property StockPurchaseTotal As Decimal
    Public Property StockSalesTotal As Decimal
    Public Property StockProductCount As Integer
    Public Property DeadStockCount As Integer
    Public Property StockValueVsYesterdayPct As Decimal?
    Public Property NegativeStockCount As Integer
End Class
