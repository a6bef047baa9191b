Class PeriodicZReportData

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The Utc wording comes only from the JSON key; the resulting Date Kind follows the incoming
    ''' string's zone marker under Json.NET's default handling.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("shiftOpenAtUtc")>
    Public Property shiftOpenAtUtc As Date
    <Newtonsoft.Json.JsonProperty("shiftCloseAtUtc")>
    Public Property shiftCloseAtUtc As Date
    <Newtonsoft.Json.JsonProperty("createdAtUtc")>
    Public Property createdAtUtc As Date
    <Newtonsoft.Json.JsonProperty("reportNumber")>
    Public Property reportNumber As Integer
    <Newtonsoft.Json.JsonProperty("firstDocNumber")>
    Public Property firstDocNumber As Integer
    <Newtonsoft.Json.JsonProperty("lastDocNumber")>
    Public Property lastDocNumber As Integer
    <Newtonsoft.Json.JsonProperty("docCountToSend")>
    Public Property docCountToSend As Integer
    ''' <summary>
    ''' Stays Nothing when the key is absent or null, so check it before looping over currencies.
    ''' </summary>
    <Newtonsoft.Json.JsonProperty("currencies")>
    Public Property currencies As Currency()
    <Newtonsoft.Json.JsonProperty("reportsQuantity")>
    Public Property reportsQuantity As Integer

End Class
