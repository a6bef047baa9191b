Imports Newtonsoft.Json

Public Class KasCorrectionResponse
    <JsonProperty("data")>
    Public Property Data As KasCorrectionData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' Has no properties, so the fields the service returns under data for a correction are dropped
''' when deserializing.
''' </summary>
Public Class KasCorrectionData
End Class
