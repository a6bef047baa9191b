Imports DorbeNia
Imports Newtonsoft.Json
Namespace Global.Foundation.Runtime
''' <summary>
''' Licence terms from the service; the JsonProperty attributes map the service's key names onto
''' these property names.
''' </summary>
Public NotInheritable Class PolicyRecord
    Public Property Id As Int64
    Public Property CustomerId As Int64
    <JsonProperty("LicenseExpirationDate")> Public Property ValidUntil As Date
    Public Property Note1 As String
    Public Property Note2 As String
    <JsonProperty("idlisenziyatip")> Public Property ModeId As Int64
    ''' <summary>
    ''' Nullable, so a missing or null activesales stays Nothing instead of False, unlike ValidUntil
    ''' and IntervalMinutes, which fall back to their defaults.
    ''' </summary>
    <JsonProperty("activesales")> Public Property SalesEnabled As Boolean?
    <JsonProperty("durationtimer")> Public Property IntervalMinutes As Integer
    Public Property CreateUserId As Int64?
    Public Property CreateTime As Date?
    Public Property ApplicationId As Int64
End Class
End Namespace
