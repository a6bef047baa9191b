Imports Newtonsoft.Json

Public Class KasRollbackResponse
    <JsonProperty("data")>
    Public Property Data As KasRollbackData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' Declares no members, so nothing inside the returned data object is kept, and callers can only
''' see whether Data was set.
''' </summary>
Public Class KasRollbackData
End Class
