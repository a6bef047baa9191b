Imports Newtonsoft.Json

''' <summary>
''' Body for a sale: item lines, the receipt total, its split across payment kinds and VAT
''' subtotals. Nothing here checks that item sums or payment parts add up to Sum. That agreement
''' rests on whoever fills the object.
''' </summary>
Public Class KasSaleRequest
    <JsonProperty("cashier")>
    Public Property Cashier As String

    <JsonProperty("currency")>
    Public Property Currency As String

    <JsonProperty("items")>
    Public Property Items As List(Of KasSaleItem)

    <JsonProperty("sum")>
    Public Property Sum As Decimal

    <JsonProperty("cashSum")>
    Public Property CashSum As Decimal

    <JsonProperty("cashlessSum")>
    Public Property CashlessSum As Decimal

    <JsonProperty("prepaymentSum")>
    Public Property PrepaymentSum As Decimal

    <JsonProperty("creditSum")>
    Public Property CreditSum As Decimal

    <JsonProperty("bonusSum")>
    Public Property BonusSum As Decimal

    ''' <summary>
    ''' IncomingSum and ChangeSum are stored as given, and nothing derives change from incoming cash
    ''' and CashSum.
    ''' </summary>
    <JsonProperty("incomingSum")>
    Public Property IncomingSum As Decimal

    <JsonProperty("changeSum")>
    Public Property ChangeSum As Decimal

    <JsonProperty("vatAmounts")>
    Public Property VatAmounts As List(Of KasVatAmount)
End Class

''' <summary>
''' One sale line. ItemSum is set apart from ItemQuantity and ItemPrice, so quantity 2 at price 1.50
''' gives 3.00 only if the filler writes it.
''' </summary>
Public Class KasSaleItem
    <JsonProperty("itemName")>
    Public Property ItemName As String

    <JsonProperty("itemCodeType")>
    Public Property ItemCodeType As Integer

    <JsonProperty("itemCode")>
    Public Property ItemCode As String

    <JsonProperty("itemQuantityType")>
    Public Property ItemQuantityType As Integer

    <JsonProperty("itemQuantity")>
    Public Property ItemQuantity As Decimal

    <JsonProperty("itemPrice")>
    Public Property ItemPrice As Decimal

    <JsonProperty("itemSum")>
    Public Property ItemSum As Decimal

    <JsonProperty("itemVatPercent")>
    Public Property ItemVatPercent As Decimal
End Class

''' <summary>
''' One VAT subtotal per rate. It is not computed from the items' ItemVatPercent values.
''' </summary>
Public Class KasVatAmount
    <JsonProperty("vatSum")>
    Public Property VatSum As Decimal

    <JsonProperty("vatPercent")>
    Public Property VatPercent As Decimal
End Class
