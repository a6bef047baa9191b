Imports DorbeNia
Imports Newtonsoft.Json
Namespace Global.Foundation.Runtime
''' <summary>
''' Account data in the licensing service's JSON. Newtonsoft.Json matches properties by name, so
''' renaming one that has no JsonProperty attribute breaks its mapping.
''' </summary>
Public NotInheritable Class AccountRecord
    Public Property Id As Int64
    Public Property CustromerName As String
    Public Property PhoneNumber As String
    Public Property AuthorizedPerson As String
    Public Property Title As String
    Public Property Active As Boolean
    Public Property Email As String
    Public Property Password As String
    Public Property Note As String
    ''' <summary>
    ''' Serialized under the key LicanceCount, and DetailNote under LicanceNote, so these property
    ''' names differ from the names used in the JSON.
    ''' </summary>
    <JsonProperty("LicanceCount")> Public Property SeatCount As Integer
    Public Property CreateTime As Date?
    Public Property CreateUserId As Int64?
    Public Property IsFree As Boolean
    <JsonProperty("LicanceNote")> Public Property DetailNote As String
    Public Property AyliqOdenisli As Boolean
End Class
End Namespace
