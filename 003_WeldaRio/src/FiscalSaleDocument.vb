''' <summary>
''' Plain data holder with no validation; nothing here ties Sum or the payment parts to each other
''' or to Items.
''' </summary>
Friend Class FiscalSaleDocument
    Public Property ParentDocumentId As String
    Public Property ParentDocumentNumber As String
    Public Property ParentShortDocumentId As String
    Public Property CashierName As String
    Public Property [Sum] As Decimal
    Public Property OriginalSum As Decimal
    Public Property CashSum As Decimal
    Public Property CashlessSum As Decimal
    Public Property CardSum As Decimal
    Public Property PrepaymentSum As Decimal
    Public Property BonusSum As Decimal
    Public Property CreditSum As Decimal
    Public Property VatSum As Decimal
    Public Property VatFreeSum As Decimal
    Public Property Vat As Decimal
    Public Property PaidSum As Decimal
    Public Property RestSum As Decimal
    Public Property DiscountPercentage As Decimal
    ''' <summary>
    ''' Starts as an empty list rather than Nothing, so callers can add lines directly.
    ''' </summary>
    Public Property Items As New List(Of FiscalSaleItem)
End Class
