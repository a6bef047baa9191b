Imports Newtonsoft.Json

''' <summary>
''' Shift-status reply, the only shift class here whose payload keeps any fields.
''' </summary>
Public Class KasShiftResponse
    <JsonProperty("data")>
    Public Property Data As KasShiftData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasShiftData
    ''' <summary>
    ''' A reply without "shift_open" leaves this False, so a missing field reads the same as a
    ''' closed shift. A JSON null here makes deserialization throw.
    ''' </summary>
    <JsonProperty("shift_open")>
    Public Property ShiftOpen As Boolean
    ''' <summary>
    ''' Kept as the service's raw text, with no parsing or time-zone handling here.
    ''' </summary>
    <JsonProperty("shift_open_time")>
    Public Property ShiftOpenTime As String
End Class

Public Class KasOpenShiftResponse
    <JsonProperty("data")>
    Public Property Data As KasOpenShiftData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' The open, X-report, close and control-tape payload classes below are all empty, so their
''' "data" contents are dropped by default and callers can rely only on Code and Message.
''' </summary>
Public Class KasOpenShiftData

End Class

Public Class KasXReportResponse
    <JsonProperty("data")>
    Public Property Data As KasXReportData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasXReportData

End Class

Public Class KasCloseShiftResponse
    <JsonProperty("data")>
    Public Property Data As KasCloseShiftData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasCloseShiftData

End Class

Public Class KasControlTapeResponse
    <JsonProperty("data")>
    Public Property Data As KasControlTapeData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasControlTapeData

End Class

''' <summary>
''' Logout reply. Its data class is also empty, so after deserialization only Code and Message
''' carry values.
''' </summary>
Public Class KasLogoutResponse
    <JsonProperty("data")>
    Public Property Data As KasLogoutData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

Public Class KasLogoutData
End Class
