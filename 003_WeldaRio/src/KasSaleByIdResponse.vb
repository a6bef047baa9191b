Imports Newtonsoft.Json

Public Class KasSaleByIdResponse
    <JsonProperty("data")>
    Public Property Data As KasSaleByIdData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' Empty, so a sale fetched by id exposes no fields here, and only the wrapper's Code and Message
''' are usable.
''' </summary>
Public Class KasSaleByIdData
End Class
