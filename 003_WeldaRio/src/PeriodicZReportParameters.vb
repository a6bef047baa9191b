Class PeriodicZReportParameters


    Public Sub New()

    End Sub
    <Newtonsoft.Json.JsonProperty("access_token")>
    Public Property AccessToken As String
    <Newtonsoft.Json.JsonProperty("from")>
    Public Property From As Date
    ''' <summary>
    ''' Brackets let the keyword To serve as a property name; the JSON key stays "to".
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("to")>
    Public Property [To] As Date

End Class
