Imports Newtonsoft.Json

''' <summary>
''' Holds the document reply; JSON keys map by the snake_case attribute names.
''' </summary>
Friend Class NbaDocumentResponse
    <JsonProperty("document_id")>
    Public Property DocumentId As String

    <JsonProperty("document_number")>
    Public Property DocumentNumber As Integer

    ''' <summary>
    ''' This is kept separately from document_number.
    ''' </summary>
    <JsonProperty("shift_document_number")>
    Public Property ShiftDocumentNumber As Integer

    <JsonProperty("short_document_id")>
    Public Property ShortDocumentId As String
End Class
