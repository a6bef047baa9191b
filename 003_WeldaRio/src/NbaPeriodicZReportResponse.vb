Imports Newtonsoft.Json

''' <summary>
''' Holds the reply to a periodic Z-report request, mapped by attribute names.
''' </summary>
Friend Class NbaPeriodicZReportResponse

    <JsonProperty("reportNumber")>
    Public Property ReportNumber As Integer

    <JsonProperty("document_id")>
    Public Property DocumentId As String

End Class
