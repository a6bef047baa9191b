Imports Newtonsoft.Json


''' <summary>
''' Request carrying an access token for the control tape, and the reply that wraps a data payload
''' with a numeric code and message.
''' </summary>
Class ControlTapeParameters
    <JsonProperty("access_token")>
    Public Property AccessToken As String
End Class

Class ControlTapeResponseData
    <JsonProperty("data")>
    Public Property data As Data
    <JsonProperty("code")>
    Public Property code As Integer
    <JsonProperty("message")>
    Public Property message As String
End Class
