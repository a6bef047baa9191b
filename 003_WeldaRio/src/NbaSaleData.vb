Imports Newtonsoft.Json

''' <summary>
''' Receipt payload where every money field is a Decimal set by the caller; only vatAmounts is
''' computed.
''' </summary>
Friend Class NbaSaleData
    <JsonProperty("cashier")>
    Public Property Cashier As String
    ''' <summary>
    ''' Defaults to AZN on construction; an assigned value or incoming JSON overrides it.
    ''' </summary>
    <JsonProperty("currency")>
    Public Property Currency As String = "AZN"
    ''' <summary>
    ''' Starts as an empty list rather than Nothing; callers add receipt lines to it.
    ''' </summary>
    <JsonProperty("items")>
    Public Property Items As IList(Of NbaSaleItem) = New List(Of NbaSaleItem)
    <JsonProperty("textField1")>
    Public Property TextField1 As String
    <JsonProperty("textField2")>
    Public Property TextField2 As String
    <JsonProperty("cashSum")>
    Public Property CashSum As Decimal
    ''' <summary>
    ''' Sum is stored as given and is not checked against the items or the payment splits.
    ''' </summary>
    <JsonProperty("sum")>
    Public Property Sum As Decimal
    <JsonProperty("cashlessSum")>
    Public Property CashlessSum As Decimal
    <JsonProperty("prepaymentSum")>
    Public Property PrepaymentSum As Decimal
    <JsonProperty("creditSum")>
    Public Property CreditSum As Decimal
    <JsonProperty("bonusSum")>
    Public Property BonusSum As Decimal
    <JsonProperty("cashFromClient")>
    Public Property CashFromClient As Decimal
    <JsonProperty("clientChange")>
    Public Property ClientChange As Decimal
    <JsonProperty("incomingSum")>
    Public Property IncomingSum As Decimal
    <JsonProperty("changeSum")>
    Public Property ChangeSum As Decimal
    <JsonProperty("vatAmounts")>
    Public ReadOnly Property VatAmounts As IList(Of NbaVatAmount)
        Get
            ' Recomputed on every read from the current Items, so it reflects later item changes,
            ' and it has no setter.
            Return NbaVatAmount.FromItems(Items)
        End Get
    End Property
End Class
