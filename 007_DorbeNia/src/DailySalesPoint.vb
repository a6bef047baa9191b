Public Class DailySalesPoint
    ''' <summary>
    ''' Date also keeps a time part, and nothing here trims it to a whole day.
    ''' </summary>
    Public Property SaleDate As Date
    Public Property Amount As Decimal
End Class
