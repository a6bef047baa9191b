Imports Newtonsoft.Json

''' <summary>
''' Reply to a cash withdrawal. Code and Message are the only readable results, since
''' KasWithdrawData declares no members.
''' </summary>
Public Class KasWithdrawResponse
    <JsonProperty("data")>
    Public Property Data As KasWithdrawData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasWithdrawData
End Class
