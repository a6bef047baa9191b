Imports Newtonsoft
Class ShiftStatusResponseData
    <Json.JsonProperty("shift_open")>
    Public Property ShiftOpen As Boolean
    ''' <summary>
    ''' Kept as the raw JSON string, so no date parsing happens on deserialization.
    ''' </summary>
    <Json.JsonProperty("shift_open_time")>
    Public Property ShiftOpenTime As String
End Class
