Imports DorbeNia
Imports Newtonsoft.Json

Namespace Global.Foundation.Runtime

''' <summary>
''' Generic service reply: a status flag, a message and five Object payload slots. When deserialized
''' into Object, Newtonsoft.Json leaves JSON objects and arrays as JToken values that the reader
''' must convert.
''' </summary>
Public NotInheritable Class TransportResult
    Public Property Status As Boolean
    Public Property Data As Object
    Public Property Data2 As Object
    Public Property Data3 As Object
    Public Property Data4 As Object
    Public Property Data5 As Object
    Public Property Message As String

End Class

''' <summary>
''' Ties a node key to activity flags, the account and policy records, and the packet's own expiry
''' and sales flag; the keys HddKey, customer, licance and ExprireDate differ from the property
''' names.
''' </summary>
Public NotInheritable Class RuntimePacket
    <JsonProperty("HddKey")> Public Property NodeKey As String
    <JsonProperty("Active")> Public Property Active As Boolean
    <JsonProperty("Free")> Public Property Free As Boolean
    <JsonProperty("customer")> Public Property Account As AccountRecord
    <JsonProperty("licance")> Public Property Policy As PolicyRecord
    <JsonProperty("ExprireDate")> public Property ValidUntil as Date
    <JsonProperty("activesales")> public Property SalesEnabled As boolean?
End Class
End Namespace
