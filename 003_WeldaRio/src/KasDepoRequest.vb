Imports Newtonsoft.Json

''' <summary>
''' Body for a cash deposit: who deposits, in which currency and how much. Sum is Decimal, so
''' amounts avoid binary floating-point rounding.
''' </summary>
Public Class KasDepoRequest
    <JsonProperty("cashier")>
    Public Property Cashier As String

    <JsonProperty("currency")>
    Public Property Currency As String

    <JsonProperty("sum")>
    Public Property Sum As Decimal
End Class
