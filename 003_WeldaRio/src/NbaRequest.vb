Imports Newtonsoft.Json

''' <summary>
''' Serializes as parameters, operationId and version; TRequest must be a reference type, and
''' Version stays 0 unless set.
''' </summary>
Friend Class NbaRequest(Of TRequest As Class)
    <JsonProperty("parameters")>
    Public Property Parameters As TRequest
    <JsonProperty("operationId")>
    Public Property OperationId As String
    <JsonProperty("version")>
    Public Property Version As Int32
End Class
