Imports Newtonsoft.Json

Friend Class NbaPeriodicZReportParameters

    <JsonProperty("access_token")>
    Public Property AccessToken As String

    ''' <summary>
    ''' Dates serialize in Newtonsoft.Json's default date format, as do the To dates.
    ''' </summary>
    <JsonProperty("from")>
    Public Property FromDate As Date

    <JsonProperty("to")>
    Public Property ToDate As Date

End Class
