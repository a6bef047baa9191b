Option Strict On
Option Explicit On

Imports DorbeNia
Imports System.Globalization
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Namespace Global.Foundation.Runtime
    ''' <summary>Shared JSON settings and value readers.</summary>
    Public NotInheritable Class JsonBridge
        ''' <summary>
        ''' RoundtripKind keeps a date's Kind as written: a Z suffix gives Utc, an offset gives
        ''' Local, no zone stays Unspecified. Ignoring missing members means extra server fields do
        ''' not fail deserialization.
        ''' </summary>
        Private Shared ReadOnly SerializerSettings As New JsonSerializerSettings With {
            .Culture = CultureInfo.InvariantCulture,
            .DateParseHandling = DateParseHandling.DateTime,
            .DateTimeZoneHandling = DateTimeZoneHandling.RoundtripKind,
            .MissingMemberHandling = MissingMemberHandling.Ignore,
            .NullValueHandling = NullValueHandling.Include
        }

        Private Sub New()
        End Sub

        ''' <summary>
        ''' Always returns the one shared instance, so changing it changes behaviour for every
        ''' caller.
        ''' </summary>
        Public Shared ReadOnly Property Settings As JsonSerializerSettings
            Get
                Return SerializerSettings
            End Get
        End Property

        ''' <summary>
        ''' A JToken is converted with the shared settings, a value already of type T is returned as
        ''' is, and anything else has its invariant text parsed as JSON. Example: Integer 5 with T
        ''' Long becomes "5" and then 5L. Nothing returns the default of T.
        ''' </summary>
        Public Shared Function ReadData(Of T)(data As Object) As T
            If data Is Nothing Then Return Nothing
            Dim token = TryCast(data, JToken)
            If token IsNot Nothing Then Return token.ToObject(Of T)(JsonSerializer.Create(SerializerSettings))
            If GetType(T).IsInstanceOfType(data) Then Return DirectCast(data, T)
            Return JsonConvert.DeserializeObject(Of T)(Convert.ToString(data, CultureInfo.InvariantCulture), SerializerSettings)
        End Function


        ''' <summary>
        ''' Nothing yields Date.MinValue, the default Date; text that does not parse throws
        ''' FormatException instead of returning a default.
        ''' </summary>
        Friend Shared Function ReadDate(data As Object) As Date
            If data Is Nothing Then Return Nothing
            Dim token = TryCast(data, JToken)
            If token IsNot Nothing Then Return token.ToObject(Of Date)(JsonSerializer.Create(SerializerSettings))
            If TypeOf data Is Date Then Return DirectCast(data, Date)
            If TypeOf data Is DateTimeOffset Then Return CType(data, DateTimeOffset).DateTime
            Dim parsed As Date
            If Date.TryParse(Convert.ToString(data, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture,
                             DateTimeStyles.AllowLeadingWhite Or DateTimeStyles.AllowTrailingWhite Or
                             DateTimeStyles.AllowInnerWhite Or DateTimeStyles.RoundtripKind, parsed) Then Return parsed
            Throw New FormatException("Server tarix dəyəri düzgün deyil.")
        End Function

        ''' <summary>
        ''' Nothing gives False; a JToken converts without the shared settings; other values go
        ''' through Convert.ToBoolean, so "true" or a nonzero number gives True and text like "yes"
        ''' throws FormatException.
        ''' </summary>
        Friend Shared Function ReadBoolean(data As Object) As Boolean
            If data Is Nothing Then Return False
            Dim token = TryCast(data, JToken)
            If token IsNot Nothing Then Return token.ToObject(Of Boolean)()
            Return Convert.ToBoolean(data, CultureInfo.InvariantCulture)
        End Function
    End Class
End Namespace
