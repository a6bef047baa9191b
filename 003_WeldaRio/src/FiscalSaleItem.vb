''' <summary>
''' One sale line as plain data. VatType, UnitType and CodeType are raw integers whose meaning comes
''' from whoever fills them, and no totals are computed here.
''' </summary>
Friend Class FiscalSaleItem
    Public Property Name As String
    Public Property Code As String
    Public Property Quantity As Decimal
    Public Property SalePrice As Decimal
    Public Property OriginalSalePrice As Decimal
    Public Property PurchasePrice As Decimal
    Public Property [Sum] As Decimal
    Public Property VatSum As Decimal
    Public Property VatPercent As Decimal
    Public Property VatType As Integer
    Public Property UnitType As Integer
    Public Property CodeType As Integer
    Public Property DiscountPercentage As Decimal
    Public Property DiscountAmount As Decimal
End Class
