Imports Newtonsoft.Json

Public Class KasMoneyBackResponse
    <JsonProperty("data")>
    Public Property Data As KasMoneyBackData

    <JsonProperty("code")>
    Public Property Code As Integer

    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' Unlike the camelCase fields elsewhere, these map snake_case names. The two identifiers are
''' strings, while the document and shift counters are Integer.
''' </summary>
Public Class KasMoneyBackData
    <JsonProperty("document_id")>
    Public Property DocumentId As String

    <JsonProperty("document_number")>
    Public Property DocumentNumber As Integer

    <JsonProperty("shift_document_number")>
    Public Property ShiftDocumentNumber As Integer

    <JsonProperty("short_document_id")>
    Public Property ShortDocumentId As String
End Class
