''' <summary>
''' Same shape as SaleVatAmount, but a separate type used for refund receipts.
''' </summary>
Public Class MoneyBackVatAmount
    Public Property vatPercent As Double
    Public Property vatSum As Double
End Class
