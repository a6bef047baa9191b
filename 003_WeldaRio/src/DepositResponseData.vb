Imports Newtonsoft.Json

''' <summary>
''' Reply to a cash deposit, with a data payload plus a numeric code and message.
''' </summary>
Class depositresponsedata
    <JsonProperty("data")>
    Public Property data As Data
    <JsonProperty("code")>
    Public Property code As Integer
    <JsonProperty("message")>
    Public Property message As String
End Class
