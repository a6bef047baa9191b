Imports Newtonsoft.Json

''' <summary>
''' Reply to a document-existence lookup. Because KasCheckDocExistsData is empty, Code and Message
''' hold all the result this type keeps.
''' </summary>
Public Class KasCheckDocExistsResponse
    <JsonProperty("data")>
    Public Property Data As KasCheckDocExistsData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasCheckDocExistsData
End Class
