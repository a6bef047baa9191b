Imports Newtonsoft.Json

''' <summary>
''' Request and response shapes for the X-report call. The request sends only an access_token, and
''' the reply describes the open shift: its times, report number, document range and per-currency
''' totals.
''' </summary>
Class XReportParameters
    <JsonProperty("access_token")>
    Public Property AccessToken As String
End Class

Class XReportResponseData
    <JsonProperty("document_id")>
    Public Property document_id As Object
    <JsonProperty("shiftOpenAtUtc")>
    Public Property shiftOpenAtUtc As DateTime
    <JsonProperty("createdAtUtc")>
    Public Property createdAtUtc As DateTime
    <JsonProperty("reportNumber")>
    Public Property reportNumber As Integer
    <JsonProperty("firstDocNumber")>
    Public Property firstDocNumber As Integer
    ''' <summary>
    ''' The key is matched exactly as spelled in the attribute, so changing it stops this field
    ''' being filled.
    ''' </summary>
    <JsonProperty("lastDocNuumber")>
    Public Property lastDocNuumber As Integer
    <JsonProperty("docCountToSend")>
    Public Property docCountToSend As Integer
    <JsonProperty("currencies")>
    Public Property currencies As Currency()
End Class
