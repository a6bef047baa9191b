''' <summary>
''' Plain holder of the eight totals. Every property starts at zero, so a new instance renders as an
''' all-zero summary.
''' </summary>
Public NotInheritable Class StockMovementSummary
    Public Property Purchased As Decimal
    Public Property PurchaseReturned As Decimal
    Public Property Sold As Decimal
    Public Property SalesReturned As Decimal
    Public Property AdjustmentIn As Decimal
    Public Property AdjustmentOut As Decimal
    Public Property CountAdjustment As Decimal
    Public Property FinalBalance As Decimal
End Class
