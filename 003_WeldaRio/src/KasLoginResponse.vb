Imports Newtonsoft.Json

Public Class KasLoginResponse
    <JsonProperty("data")>
    Public Property Data As KasLoginData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class 

''' <summary>
''' If "data" is absent or null, the reply still deserializes but Data is Nothing, so check Data
''' before reading AccessToken.
''' </summary>
Public Class KasLoginData
    <JsonProperty("access_token")>
    Public Property AccessToken As String
End Class 
