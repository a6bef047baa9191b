Imports Newtonsoft.Json

''' <summary>
''' Holds the keys that identify which receipt to copy.
''' </summary>
Friend Class NbaReceiptCopyParameters
    <JsonProperty("document_id")>
    Public Property DocumentId As String

    <JsonProperty("short_document_id")>
    Public Property ShortDocumentId As String

    ''' <summary>
    ''' This is a String here, so it serializes as a JSON string.
    ''' </summary>
    <JsonProperty("document_number")>
    Public Property DocumentNumber As String
End Class
