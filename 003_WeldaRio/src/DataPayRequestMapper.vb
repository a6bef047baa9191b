''' <summary>
''' The private constructor leaves only the shared conversion function usable.
''' </summary>
Friend NotInheritable Class DataPayRequestMapper

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Copies a receipt into a sale request field by field; strings and enum-like integers pass
    ''' through unchanged, and each number is rounded on its own, so no total is recomputed from
    ''' rounded parts. Midpoints round away from zero: money 2.345 becomes 2.35 and -2.345 becomes
    ''' -2.35.
    ''' </summary>
    Public Shared Function ToSaleRequest(document As FiscalSaleDocument) As DataPaySaleRequest
        Dim request As New DataPaySaleRequest With {
            .ParentDocumentId = document.ParentDocumentId,
            .Sum = RoundMoney(document.Sum),
            .OriginalSum = RoundMoney(document.OriginalSum),
            .CashierName = document.CashierName,
            .CashSum = RoundMoney(document.CashSum),
            .CashlessSum = RoundMoney(document.CashlessSum),
            .CardSum = RoundMoney(document.CardSum),
            .PrepaymentSum = RoundMoney(document.PrepaymentSum),
            .BonusSum = RoundMoney(document.BonusSum),
            .CreditSum = RoundMoney(document.CreditSum),
            .VatSum = RoundMoney(document.VatSum),
            .VatFreeSum = RoundMoney(document.VatFreeSum),
            .PaidSum = RoundMoney(document.PaidSum),
            .RestSum = RoundMoney(document.RestSum),
            .DiscountPercentage = RoundPercent(document.DiscountPercentage),
            .Items = New List(Of DataPaySaleItem)()}

        ' Lines keep the receipt's order; an empty receipt gives an empty items array, while a
        ' Nothing Items collection throws here.
        For Each item As FiscalSaleItem In document.Items
            request.Items.Add(New DataPaySaleItem With {
                .Name = item.Name,
                .Code = item.Code,
                .Quantity = RoundQuantity(item.Quantity),
                .SalePrice = RoundMoney(item.SalePrice),
                .OriginalSalePrice = RoundMoney(item.OriginalSalePrice),
                .PurchasePrice = RoundMoney(item.PurchasePrice),
                .OriginalPurchasePrice = RoundMoney(item.PurchasePrice),
                .DiscountPercentage = RoundPercent(item.DiscountPercentage),
                .Sum = RoundMoney(item.Sum),
                .VatSum = RoundMoney(item.VatSum),
                .VatType = item.VatType,
                .UnitType = item.UnitType,
                .CodeType = item.CodeType})
        Next

        Return request
    End Function

    Private Shared Function RoundMoney(value As Decimal) As Decimal
        Return Math.Round(value, 2, MidpointRounding.AwayFromZero)
    End Function

    Private Shared Function RoundQuantity(value As Decimal) As Decimal
        ' Quantity keeps three decimals, so 1.2345 becomes 1.235.
        Return Math.Round(value, 3, MidpointRounding.AwayFromZero)
    End Function

    Private Shared Function RoundPercent(value As Decimal) As Decimal
        ' Percent keeps four decimals, so 12.34565 becomes 12.3457.
        Return Math.Round(value, 4, MidpointRounding.AwayFromZero)
    End Function

End Class
