Imports Newtonsoft.Json.Linq

''' <summary>
''' Builds the whole request of an Omnitech sale or money-back document ("requestData" with the
''' token, checkData.check_type and the document's lines and payments), in the form the other
''' Omnitech requests of OmnitechCashRegister take. Money is rounded to 2 places, quantities to 3,
''' midpoints away from zero, as DataPayRequestMapper does.
''' </summary>
Friend NotInheritable Class OmnitechRequestMapper
    Private Const SaleCheckType As String = "1"
    Private Const MoneyBackCheckType As String = "100"

    Private Sub New()
    End Sub

    Public Shared Function ToDocumentRequest(document As FiscalSaleDocument, accessToken As String, isReturn As Boolean) As JObject
        Dim items As New JArray()
        For Each item As FiscalSaleItem In document.Items
            items.Add(New JObject() From {
                {"itemName", item.Name},
                {"itemCode", item.Code},
                {"itemCodeType", item.CodeType},
                {"itemQuantityType", item.UnitType},
                {"itemQuantity", Math.Round(item.Quantity, 3, MidpointRounding.AwayFromZero)},
                {"itemPrice", RoundMoney(item.SalePrice)},
                {"itemSum", RoundMoney(item.Sum)},
                {"itemVatPercent", RoundMoney(item.VatPercent)},
                {"discount", RoundMoney(item.DiscountAmount)}
            })
        Next

        Dim data As New JObject() From {
            {"cashier", document.CashierName},
            {"currency", "AZN"},
            {"items", items},
            {"sum", RoundMoney(document.Sum)},
            {"cashSum", RoundMoney(document.CashSum)},
            {"cashlessSum", RoundMoney(document.CashlessSum)},
            {"prepaymentSum", RoundMoney(document.PrepaymentSum)},
            {"creditSum", RoundMoney(document.CreditSum)},
            {"bonusSum", RoundMoney(document.BonusSum)},
            {"vatAmount", RoundMoney(document.VatSum)}
        }
        If isReturn Then
            data.Add("parentDocument", document.ParentDocumentId)
        End If

        Dim requestData As New JObject() From {
            {"checkData", New JObject() From {{"check_type", If(isReturn, MoneyBackCheckType, SaleCheckType)}}},
            {"access_token", accessToken},
            {"data", data}
        }
        Return New JObject() From {{"requestData", requestData}}
    End Function

    Private Shared Function RoundMoney(value As Decimal) As Decimal
        Return Math.Round(value, 2, MidpointRounding.AwayFromZero)
    End Function
End Class
