Imports Newtonsoft.Json

''' <summary>
''' ShiftOpen is False when shift_open is absent; ShiftOpenTime stays an unparsed string.
''' </summary>
Friend Class NbaShiftStatusResponse
    <JsonProperty("shift_open")>
    Public Property ShiftOpen As Boolean
    <JsonProperty("shift_open_time")>
    Public Property ShiftOpenTime As String
End Class
