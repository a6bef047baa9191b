Imports Newtonsoft
Class MoneyBackParameters
    <Json.JsonProperty("access_token")>
    Public Property AccessToken As String
    <Json.JsonProperty("doc_type")>
    Public Property DocType As String
    ''' <summary>
    ''' Unlike access_token and doc_type, this JSON key is camelCase, and it must match the service
    ''' key exactly.
    ''' </summary>
    <Json.JsonProperty("parentDocumentId")>
    Public Property parentDocumentId As String
    ''' <summary>
    ''' Cash and card start at zero explicitly; credit, bonus and deposit are zero only through
    ''' Decimal's default, so every payment field is sent as a number.
    ''' </summary>
    <Json.JsonProperty("cashPayment")>
    Public Property cashPayment As Decimal = 0D
    <Json.JsonProperty("cardPayment")>
    Public Property cardPayment As Decimal = 0D
    <Json.JsonProperty("creditPayment")>
    Public Property creditPayment As Decimal
    <Json.JsonProperty("bonusPayment")>
    Public Property bonusPayment As Decimal
    <Json.JsonProperty("depositPayment")>
    Public Property depositPayment As Decimal
    <Json.JsonProperty("clientName")>
    Public Property clientName As String
    <Json.JsonProperty("isManual")>
    Public Property isManual As Boolean
    ''' <summary>
    ''' Starts as an empty list, so callers can Add items directly and a refund without items
    ''' serializes as an empty array rather than null.
    ''' </summary>
    <Json.JsonProperty("items")>
    Public Property Items As IList(Of items) = New List(Of items)
    <Json.JsonProperty("clientTotalBonus")>
    Public Property clientTotalBonus As Decimal = 0D
    <Json.JsonProperty("clientEarnedBonus")>
    Public Property clientEarnedBonus As Decimal = 0D
    ''' <summary>
    ''' Defaults to an empty string, so the key is sent with an empty value when no card is set,
    ''' while cashierName and Currency start as Nothing.
    ''' </summary>
    <Json.JsonProperty("clientBonusCardNumber")>
    Public Property clientBonusCardNumber As String = ""
    <Json.JsonProperty("cashierName")>
    Public Property cashierName As String
    <Json.JsonProperty("currency")>
    Public Property Currency As String

End Class
