Imports Newtonsoft.Json

Public Class KasLastDocumentResponse
    <JsonProperty("data")>
    Public Property Data As KasLastDocumentData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' This class has no properties, so with default serializer settings every key inside "data" is
''' dropped. Only whether Data is Nothing shows that the object was present.
''' </summary>
Public Class KasLastDocumentData

End Class

Public Class KasDepoResponse
    <JsonProperty("data")>
    Public Property Data As KasDepoData
    <JsonProperty("code")>
    Public Property Code As Integer
    <JsonProperty("message")>
    Public Property Message As String
End Class

''' <summary>
''' This class is also empty, so the contents of the deposit payload are dropped the same way.
''' </summary>
Public Class KasDepoData

End Class
