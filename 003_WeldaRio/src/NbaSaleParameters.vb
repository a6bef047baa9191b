Imports Newtonsoft.Json

''' <summary>
''' Sale body: access_token and doc_type sit at top level, and the receipt details are nested under
''' data.
''' </summary>
Friend Class NbaSaleParameters
    <JsonProperty("access_token")>
    Public Property AccessToken As String
    <JsonProperty("doc_type")>
    Public Property DocumentType As String
    <JsonProperty("data")>
    Public Property Data As NbaSaleData
End Class
