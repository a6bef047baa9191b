Imports Newtonsoft.Json

''' <summary>
''' Holds one VAT entry per rate, keyed by vatSum and vatPercent.
''' </summary>
Friend Class NbaVatAmount

    <JsonProperty("vatSum")>
    Public Property VatSum As Decimal

    <JsonProperty("vatPercent")>
    Public Property VatPercent As Decimal

    ''' <summary>
    ''' Nothing gives an empty list, and items group by exact VatPercent equality. For example,
    ''' items at 18 with amounts 10 and 5 give one entry with VatPercent 18 and VatSum 15.
    ''' </summary>
    Public Shared Function FromItems(items As IEnumerable(Of NbaSaleItem)) As IList(Of NbaVatAmount)
        If items Is Nothing Then
            Return New List(Of NbaVatAmount)()
        End If

        Return items.
            GroupBy(Function(item) item.VatPercent).
            Select(Function(group)
                       Return New NbaVatAmount With {
                           .VatPercent = group.Key,
                           .VatSum = group.Sum(Function(item) item.Amount)
                       }
                   End Function).
            ToList()
    End Function

End Class
