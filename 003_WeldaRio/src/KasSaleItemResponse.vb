Imports Newtonsoft.Json

''' <summary>
''' One returned item line. Its JSON names (itemName, quantity, price, sum) differ from the
''' item-prefixed names KasSaleItem sends, so the two types cannot stand in for each other.
''' </summary>
Public Class KasSaleItemResponse
    <JsonProperty("itemName")>
    Public Property ItemName As String

    <JsonProperty("itemCode")>
    Public Property ItemCode As String

    <JsonProperty("quantity")>
    Public Property Quantity As Decimal

    <JsonProperty("price")>
    Public Property Price As Decimal

    <JsonProperty("vatPercent")>
    Public Property VatPercent As Decimal

    <JsonProperty("sum")>
    Public Property Sum As Decimal
End Class
