Imports Newtonsoft.Json

''' <summary>
''' Reply to a periodic Z report. Its data is unmapped, so Code and Message are the only readable
''' outcome.
''' </summary>
Public Class KasPeriodicZResponse
    <JsonProperty("data")>
    Public Property Data As KasPeriodicZData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasPeriodicZData
End Class
