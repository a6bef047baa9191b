Imports Newtonsoft.Json

''' <summary>
''' Refund payload: Sum and VatAmounts are derived from Items on each read, while the payment splits
''' are set by the caller.
''' </summary>
Friend Class NbaMoneyBackData
    <JsonProperty("parentDocument")>
    Public Property ParentDocument As String
    <JsonProperty("moneyBackType")>
    Public Property MoneyBackType As Int32
    <JsonProperty("cashier")>
    Public Property Cashier As String
    ''' <summary>
    ''' Defaults to AZN, as in the sale data.
    ''' </summary>
    <JsonProperty("currency")>
    Public Property Currency As String = "AZN"
    <JsonProperty("textField1")>
    Public Property TextField1 As String
    <JsonProperty("textField2")>
    Public Property TextField2 As String
    <JsonProperty("cashFromClient")>
    Public Property CashFromClient As Decimal
    <JsonProperty("clientChange")>
    Public Property ClientChange As Decimal
    <JsonProperty("incomingSum")>
    Public Property IncomingSum As Decimal
    <JsonProperty("changeSum")>
    Public Property ChangeSum As Decimal
    ''' <summary>
    ''' Begins empty; the derived Sum below throws if this is set to Nothing.
    ''' </summary>
    <JsonProperty("items")>
    Public Property Items As IList(Of NbaSaleItem) = New List(Of NbaSaleItem)

    <JsonProperty("sum")>
    Public ReadOnly Property Sum As Decimal
        Get
            ' Adds up each item's Amount: an empty list gives 0, and items of 2.50 and 1.25 give
            ' 3.75.
            Return Items.Sum(Function(item) item.Amount)
        End Get
    End Property

    ''' <summary>
    ''' This and the other payment splits below are not checked against the derived Sum.
    ''' </summary>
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

    <JsonProperty("vatAmounts")>
    Public ReadOnly Property VatAmounts As IList(Of NbaVatAmount)
        Get
            ' Built fresh from Items on every read, like Sum, so both track the current item list.
            Return NbaVatAmount.FromItems(Items)
        End Get
    End Property
End Class
