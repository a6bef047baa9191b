Imports Newtonsoft.Json

''' <summary>
''' state and firmware_version are kept as raw strings, with no parsing or validation.
''' </summary>
Friend Class NbaInfoResponse
    <JsonProperty("state")>
    Public Property State As String
    <JsonProperty("firmware_version")>
    Public Property FirmwareVersion As String
End Class
