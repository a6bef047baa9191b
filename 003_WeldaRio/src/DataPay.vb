Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

#Region "DTO"

''' <summary>
''' Body of the login request; both values are sent exactly as they are set, under the camelCase
''' keys.
''' </summary>
Friend Class DataPayLoginRequest
    Inherits Object

    <JsonProperty("userName")>
    Public Property UserName As String

    <JsonProperty("password")>
    Public Property Password As String
End Class

''' <summary>
''' The converter attribute sends both reading and writing of this type through
''' DataPayLoginResponseConverter, so a bare string, a flat object or a nested object can all
''' produce a response.
''' </summary>
<JsonConverter(GetType(DataPayLoginResponseConverter))>
Friend Class DataPayLoginResponse
    Inherits Object

    <JsonProperty("accessToken")>
    Public Property AccessToken As String
End Class

''' <summary>
''' Login cavabinda token bir nece yerde ola biler - yuxari seviyyede ve ya "data" icinde.
''' </summary>
Friend Class DataPayLoginResponseConverter
    Inherits JsonConverter

    ''' <summary>
    ''' This converter only handles the login response type.
    ''' </summary>
    Public Overrides Function CanConvert(objectType As Type) As Boolean
        Return objectType Is GetType(DataPayLoginResponse)
    End Function

    Public Overrides Function ReadJson(reader As JsonReader, objectType As Type, existingValue As Object, serializer As JsonSerializer) As Object
        ' A JSON null gives no response object at all, rather than one with an empty token.
        If reader.TokenType = JsonToken.Null Then Return Nothing

        ' When the whole body is a bare string, that string is taken as the token.
        If reader.TokenType = JsonToken.String Then
            Return New DataPayLoginResponse With {.AccessToken = Convert.ToString(reader.Value)}
        End If

        ' Any other shape is loaded into a token tree so that its type can be inspected.
        Dim tok = JToken.Load(reader)
        If tok.Type = JTokenType.String Then
            Return New DataPayLoginResponse With {.AccessToken = tok.ToString()}
        End If

        ' Arrays, numbers and booleans fail here with a serialization exception that callers will
        ' see as a parse failure.
        If tok.Type <> JTokenType.Object Then
            Throw New JsonSerializationException("DataPay login cavab formati taninmadi.")
        End If

        ' An object with no recognised token key still succeeds, and the result's AccessToken is
        ' Nothing, so callers must check it.
        Dim token = ExtractAccessToken(DirectCast(tok, JObject))
        Return New DataPayLoginResponse With {.AccessToken = token}
    End Function

    ''' <summary>
    ''' Writing always produces a single "accessToken" property, which is null when the value is not
    ''' a login response.
    ''' </summary>
    Public Overrides Sub WriteJson(writer As JsonWriter, value As Object, serializer As JsonSerializer)
        Dim r = TryCast(value, DataPayLoginResponse)
        writer.WriteStartObject()
        writer.WritePropertyName("accessToken")
        writer.WriteValue(If(r Is Nothing, Nothing, r.AccessToken))
        writer.WriteEndObject()
    End Sub

    ''' <summary>
    ''' Token-like keys at the current level take priority over "data", and the search goes down
    ''' through nested "data" objects with no depth limit; for example,
    ''' {"data":{"data":{"token":"x"}}} gives "x" after two recursive calls.
    ''' </summary>
    Private Shared Function ExtractAccessToken(obj As JObject) As String
        Dim v = FindProperty(obj, "accessToken", "access_token", "token")
        If v IsNot Nothing Then Return v.ToString()

        Dim data = FindProperty(obj, "data", "Data")
        If data Is Nothing Then Return Nothing

        ' A string under "data" is itself taken as the token.
        If data.Type = JTokenType.String Then Return data.ToString()
        ' An array, number or null under "data" ends the search with Nothing.
        If data.Type <> JTokenType.Object Then Return Nothing

        Return ExtractAccessToken(DirectCast(data, JObject))
    End Function

    ''' <summary>
    ''' The outer loop runs over the object's properties in document order, so the first matching
    ''' property in the JSON wins, not the first name in the list; for example,
    ''' {"token":"a","accessToken":"b"} returns "a". Matching ignores case, and the property value
    ''' is returned even when it is a JSON null.
    ''' </summary>
    Private Shared Function FindProperty(obj As JObject, ParamArray names() As String) As JToken
        For Each p In obj.Properties()
            For Each n In names
                If p.Name.Equals(n, StringComparison.OrdinalIgnoreCase) Then
                    Return p.Value
                End If
            Next
        Next
        Return Nothing
    End Function

End Class

Friend Class DataPayCashierRequest
    Inherits Object

    <JsonProperty("cashierName")>
    Public Property CashierName As String
End Class

''' <summary>
''' Sale body sent to the service; DataPayRequestMapper fills every amount already rounded, so
''' callers should build it through that mapper.
''' </summary>
Friend Class DataPaySaleRequest
    Inherits Object

    <JsonProperty("parentDocumentId")>
    Public Property ParentDocumentId As String

    <JsonProperty("sum")>
    Public Property Sum As Decimal

    <JsonProperty("cashierName")>
    Public Property CashierName As String

    <JsonProperty("cashSum")>
    Public Property CashSum As Decimal

    <JsonProperty("cashlessSum")>
    Public Property CashlessSum As Decimal

    <JsonProperty("cardSum")>
    Public Property CardSum As Decimal

    <JsonProperty("prepaymentSum")>
    Public Property PrepaymentSum As Decimal

    <JsonProperty("bonusSum")>
    Public Property BonusSum As Decimal

    <JsonProperty("creditSum")>
    Public Property CreditSum As Decimal

    <JsonProperty("vatSum")>
    Public Property VatSum As Decimal

    <JsonProperty("vatFreeSum")>
    Public Property VatFreeSum As Decimal

    <JsonProperty("paidSum")>
    Public Property PaidSum As Decimal

    <JsonProperty("restSum")>
    Public Property RestSum As Decimal

    <JsonProperty("discountPercentage")>
    Public Property DiscountPercentage As Decimal

    <JsonProperty("originalSum")>
    Public Property OriginalSum As Decimal

    <JsonProperty("items")>
    Public Property Items As List(Of DataPaySaleItem)
End Class

Friend Class DataPaySaleItem
    Inherits Object

    <JsonProperty("name")>
    Public Property Name As String

    <JsonProperty("code")>
    Public Property Code As String

    <JsonProperty("quantity")>
    Public Property Quantity As Decimal

    <JsonProperty("salePrice")>
    Public Property SalePrice As Decimal

    <JsonProperty("originalSalePrice")>
    Public Property OriginalSalePrice As Decimal

    <JsonProperty("purchasePrice")>
    Public Property PurchasePrice As Decimal

    <JsonProperty("originalPurchasePrice")>
    Public Property OriginalPurchasePrice As Decimal

    <JsonProperty("discountPercentage")>
    Public Property DiscountPercentage As Decimal

    <JsonProperty("sum")>
    Public Property Sum As Decimal

    <JsonProperty("vatSum")>
    Public Property VatSum As Decimal

    <JsonProperty("vatType")>
    Public Property VatType As Integer

    <JsonProperty("unitType")>
    Public Property UnitType As Integer

    <JsonProperty("codeType")>
    Public Property CodeType As Integer
End Class

''' <summary>
''' Each shadowed property keeps its value in the base FiscalDocumentResult, so values set during
''' deserialization are also seen by code that holds the object through its base type.
''' </summary>
Friend Class DataPayDocumentResponse
    Inherits FiscalDocumentResult

    <JsonProperty("documentId")>
    Public Shadows Property DocumentId As String
        Get
            Return MyBase.DocumentId
        End Get
        Set(value As String)
            MyBase.DocumentId = value
        End Set
    End Property

    <JsonProperty("documentNumber")>
    Public Shadows Property DocumentNumber As Integer
        Get
            Return MyBase.DocumentNumber
        End Get
        Set(value As Integer)
            MyBase.DocumentNumber = value
        End Set
    End Property

    <JsonProperty("shiftDocumentNumber")>
    Public Shadows Property ShiftDocumentNumber As Integer
        Get
            Return MyBase.ShiftDocumentNumber
        End Get
        Set(value As Integer)
            MyBase.ShiftDocumentNumber = value
        End Set
    End Property

    <JsonProperty("shortDocumentId")>
    Public Shadows Property ShortDocumentId As String
        Get
            Return MyBase.ShortDocumentId
        End Get
        Set(value As String)
            MyBase.ShortDocumentId = value
        End Set
    End Property
End Class

''' <summary>
''' Both fields keep their defaults (False and Nothing) when the service leaves them out.
''' </summary>
Friend Class DataPayShiftStatusResponse
    Inherits Object

    <JsonProperty("isOpen")>
    Public Property IsOpen As Boolean

    <JsonProperty("openTime")>
    Public Property OpenTime As String
End Class

Friend Class DataPayTokenInfoResponse
    Inherits Object

    <JsonProperty("companyName")>
    Public Property CompanyName As String

    <JsonProperty("objectName")>
    Public Property ObjectName As String

    <JsonProperty("objectAddress")>
    Public Property ObjectAddress As String

    <JsonProperty("cashboxFactoryNumber")>
    Public Property CashboxFactoryNumber As String

    <JsonProperty("cashRegisterModel")>
    Public Property CashRegisterModel As String

    <JsonProperty("state")>
    Public Property State As String
End Class

''' <summary>
''' The two document numbers default to 0 when absent.
''' </summary>
Friend Class DataPayCloseShiftResponse
    Inherits Object

    <JsonProperty("reportNumber")>
    Public Property ReportNumber As String

    ''' <summary>
    ''' This key is snake_case, unlike the other keys, and it must match the service's JSON exactly
    ''' for the value to bind.
    ''' </summary>
    <JsonProperty("document_id")>
    Public Property DocumentId As String

    <JsonProperty("firstDocNumber")>
    Public Property FirstDocNumber As Integer

    <JsonProperty("lastDocNumber")>
    Public Property LastDocNumber As Integer
End Class

Friend Class DataPayPrinterStatusResponse
    Inherits Object

    ''' <summary>
    ''' The class declares no other members, so every property of the printer status body ends up in
    ''' this dictionary, keyed by its JSON name.
    ''' </summary>
    <JsonExtensionData>
    Public Property Extra As IDictionary(Of String, JToken)
End Class

#End Region
