Imports Newtonsoft.Json

''' <summary>
''' Generic reply envelope: data is deserialized into TResponse, with code, message and info
''' alongside it; Code is 0 when absent.
''' </summary>
Friend Class NbaResponse(Of TResponse As Class)
    <JsonProperty("data")>
    Public Property Data As TResponse
    <JsonProperty("code")>
    Public Property Code As Int32
    <JsonProperty("message")>
    Public Property Message As String
    <JsonProperty("info")>
    Public Property Info As String
End Class
