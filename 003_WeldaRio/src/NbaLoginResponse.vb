Imports Newtonsoft.Json

''' <summary>
''' Carries only access_token; by default other fields in data are dropped.
''' </summary>
Friend Class NbaLoginResponse
    <JsonProperty("access_token")>
    Public Property AccessToken As String
End Class
