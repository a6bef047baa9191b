Imports Newtonsoft.Json

Public Class KasReceiptCopyResponse
    <JsonProperty("data")>
    Public Property Data As KasReceiptCopyData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' Declares no members, so the receipt copy content under data is not captured by this type.
''' </summary>
Public Class KasReceiptCopyData
End Class
