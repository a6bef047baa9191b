Imports Newtonsoft.Json

''' <summary>
''' Base body holding access_token, which subclasses extend with further fields.
''' </summary>
Friend Class NbaAccessTokenParameters
    <JsonProperty("access_token")>
    Public Property AccessToken As String
End Class
