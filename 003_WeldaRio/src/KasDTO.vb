Imports Newtonsoft.Json

''' <summary>
''' Wrapper for the device-info reply. The payload sits under "data", next to an integer "code"
''' and a "message", and every response class here uses the same shape.
''' </summary>
Public Class KasInfoResponse
    <JsonProperty("data")>
    Public Property Data As KasInfoData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class 
''' <summary>
''' A missing key leaves the string fields as Nothing and LastDocNumber as 0, so a caller cannot
''' tell an absent document number from a real zero.
''' </summary>
Public Class KasInfoData
    <JsonProperty("company_tax_number")>
    Public Property CompanyTaxNumber As String
    <JsonProperty("company_name")>
    Public Property CompanyName As String
    <JsonProperty("object_tax_number")>
    Public Property ObjectTaxNumber As String
    <JsonProperty("object_name")>
    Public Property ObjectName As String
    <JsonProperty("object_address")>
    Public Property ObjectAddress As String
    <JsonProperty("cashbox_tax_number")>
    Public Property CashboxTaxNumber As String
    <JsonProperty("cashbox_factory_number")>
    Public Property CashboxFactoryNumber As String
    <JsonProperty("firmware_version")>
    Public Property FirmwareVersion As String
    <JsonProperty("cashregister_factory_number")>
    Public Property CashregisterFactoryNumber As String
    <JsonProperty("cashregister_model")>
    Public Property CashregisterModel As String
    <JsonProperty("qr_code_url")>
    Public Property QrCodeUrl As String
    ''' <summary>
    ''' The validity bounds and the timestamps below are kept as raw strings, and nothing here
    ''' parses or compares them.
    ''' </summary>
    <JsonProperty("not_before")>
    Public Property NotBefore As String
    <JsonProperty("not_after")>
    Public Property NotAfter As String
    <JsonProperty("state")>
    Public Property State As String
    <JsonProperty("last_online_time")>
    Public Property LastOnlineTime As String
    <JsonProperty("oldest_document_time")>
    Public Property OldestDocumentTime As String
    ''' <summary>
    ''' A JSON null or a value outside the Int32 range makes deserialization throw instead of
    ''' defaulting.
    ''' </summary>
    <JsonProperty("last_doc_number")>
    Public Property LastDocNumber As Integer
End Class 
