Imports Newtonsoft.Json

''' <summary>
''' The request body for one sale. Each JsonProperty fixes the JSON key, so a property can be
''' renamed in code while the wire key stays the same. Five separate payment amounts are sent, and
''' nothing here checks that they add up to the items' sums.
''' </summary>
Class SaleParameters
    <JsonProperty("access_token")> Public Property AccessToken As String
    <JsonProperty("doc_type")> Public Property DocType As String
    ''' <summary>
    ''' An unset Decimal is already 0, so the explicit defaults here and on the bonus fields change
    ''' nothing. An unset creditPayment still goes out as 0.
    ''' </summary>
    <JsonProperty("cashPayment")> Public Property cashPayment As Decimal = 0
    <JsonProperty("cardPayment")> Public Property cardPayment As Decimal = 0
    <JsonProperty("creditPayment")> Public Property creditPayment As Decimal
    <JsonProperty("bonusPayment")> Public Property bonusPayment As Decimal
    <JsonProperty("depositPayment")> Public Property depositPayment As Decimal
    <JsonProperty("clientName")> Public Property clientName As String
    ''' <summary>
    ''' Starts as an empty list, so callers can Add without creating one, and an order with no items
    ''' serializes as an empty array, not null.
    ''' </summary>
    <JsonProperty("items")> Public Property Items As New List(Of items)
    <JsonProperty("clientTotalBonus")> Public Property clientTotalBonus As Decimal = 0
    <JsonProperty("clientEarnedBonus")> Public Property clientEarnedBonus As Decimal = 0
    ''' <summary>
    ''' Defaults to an empty string, so a sale without a bonus card sends "" under default
    ''' serializer settings rather than null.
    ''' </summary>
    <JsonProperty("clientBonusCardNumber")> Public Property clientBonusCardNumber As String = ""
    <JsonProperty("cashierName")> Public Property cashierName As String
    <JsonProperty("currency")> Public Property Currency As String
End Class
''' <summary>
''' One receipt line, serialized inside SaleParameters.Items.
''' </summary>
Class items
    <JsonProperty("name")> Public Property Name As String
    <JsonProperty("code")> Public Property Code As String
    <JsonProperty("quantity")> Public Property Quantity As Decimal
    <JsonProperty("salePrice")> Public Property salePrice As Decimal
    <JsonProperty("purchasePrice")> Public Property purchasePrice As Decimal
    ''' <summary>
    ''' Both integer codes default to 0 when the caller leaves them unset.
    ''' </summary>
    <JsonProperty("vatType")> Public Property vatType As Integer = 0
    <JsonProperty("quantityType")> Public Property quantityType As Integer = 0
    ''' <summary>
    ''' Nothing here multiplies Quantity by salePrice. Setting Quantity 2 and salePrice 5 leaves sum
    ''' at 0 until a caller assigns it.
    ''' </summary>
    <JsonProperty("sum")> Public Property sum As Decimal
End Class

Class VatAmount
    <JsonProperty("vatSum")> Public Property VatSum As Decimal
    <JsonProperty("vatPercent")> Public Property VatPercent As Decimal
End Class
''' <summary>
''' A generic envelope for every reply: Code, Message and Info sit beside a typed Data payload. T As
''' Class restricts T to reference types, so Data is Nothing when the reply has no data key.
''' </summary>
Class ResponseModel(Of T As Class)
    <JsonProperty("data")> Public Property Data As T
    <JsonProperty("code")> Public Property Code As Integer
    <JsonProperty("message")> Public Property Message As String
    <JsonProperty("info")> Public Property Info As String
End Class
''' <summary>
''' The token read here is what the AccessToken properties of the request classes carry.
''' </summary>
Class LoginResponseData
    <JsonProperty("access_token")> Public Property AccessToken As String
End Class
Class SaleResponseData
    <JsonProperty("document_id")> Public Property document_id As String
    <JsonProperty("document_number")> Public Property document_number As Integer
    <JsonProperty("shift_document_number")> Public Property shift_document_number As Integer
    <JsonProperty("short_document_id")> Public Property short_document_id As String
    <JsonProperty("number")> Public Property number As String
End Class

Class OpenShiftParameters
    <JsonProperty("access_token")> Public Property AccessToken As String
    <JsonProperty("cashierName")> Public Property cashierName As String
End Class

''' <summary>
''' Has no members, so as T it makes Newtonsoft ignore whatever the data object holds while Code and
''' Message are still read.
''' </summary>
Class OpenShiftResponseData

End Class


Class CloseShiftParameters
    <JsonProperty("access_token")> Public Property AccessToken As String
    ''' <summary>
    ''' Here the key is "cashier", while OpenShiftParameters sends "cashierName". The two must stay
    ''' as they are for their requests.
    ''' </summary>
    <JsonProperty("cashier")> Public Property cashier As String
End Class
''' <summary>
''' Every field is typed as String, including the counts and numbers, so callers parse them if they
''' need arithmetic.
''' </summary>
Class CloseShiftResponseData
    <JsonProperty("shiftOpenAtUtc")> Public Property ShiftOpenAtUtc As String
    <JsonProperty("createdAtUtc")> Public Property CreatedAtUtc As String
    <JsonProperty("reportNumber")> Public Property ReportNumber As String
    <JsonProperty("firstDocNumber")> Public Property FirstDocNumber As String
    <JsonProperty("lastDocNumber")> Public Property LastDocNumber As String
    <JsonProperty("docCountToSend")> Public Property DocCountToSend As String
    <JsonProperty("documentId")> Public Property documentId As String
End Class


''' <summary>
''' Carries only a document id and an integer type, with no access token.
''' </summary>
Class RecieptCopyParameters
    <JsonProperty("documentId")> Public Property documentId As String
    <JsonProperty("documentType")> Public Property documentType As Integer

End Class
Class RecieptCopyResponseData

End Class

''' <summary>
''' Has no members, so it serializes as an empty JSON object.
''' </summary>
Class GetInfoParameters

End Class


Class GetInfoResponseData

    <JsonProperty("cashregister_model")> Public Property cashregister_model As String
    <JsonProperty("company_name")> Public Property company_name As String
    <JsonProperty("cashbox_factory_number")> Public Property cashbox_factory_number As String
    <JsonProperty("cashbox_tax_number")> Public Property cashbox_tax_number As String
    <JsonProperty("object_name")> Public Property object_name As String
    <JsonProperty("token_version")> Public Property token_version As String
    <JsonProperty("object_address")> Public Property object_address As String
    <JsonProperty("application_version")> Public Property application_version As String
    <JsonProperty("state")> Public Property State As String
    <JsonProperty("company_tax_number")> Public Property company_tax_number As String
    <JsonProperty("last_doc_number")> Public Property last_doc_number As Single
    <JsonProperty("object_tax_number")> Public Property object_tax_number As String
    <JsonProperty("qr_code_url")> Public Property qr_code_url As String

End Class

''' <summary>
''' Holds only the token, with the same key as the other requests.
''' </summary>
Class ShiftStatusParameters
    <JsonProperty("access_token")> Public Property AccessToken As String
End Class
