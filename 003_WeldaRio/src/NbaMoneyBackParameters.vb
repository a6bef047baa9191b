Imports Newtonsoft.Json

''' <summary>
''' Refund body shaped like the sale one: access_token and doc_type sit at top level, and the refund
''' details go under data.
''' </summary>
Friend Class NbaMoneyBackParameters
    <JsonProperty("access_token")>
    Public Property AccessToken As String
    <JsonProperty("doc_type")>
    Public Property DocumentType As String
    <JsonProperty("data")>
    Public Property Data As NbaMoneyBackData
End Class
