Imports Newtonsoft.Json

''' <summary>
''' document_id is kept as a string and not parsed here.
''' </summary>
Friend Class NbaCloseShiftResponse
    <JsonProperty("document_id")>
    Public Property DocumentId As String
End Class
