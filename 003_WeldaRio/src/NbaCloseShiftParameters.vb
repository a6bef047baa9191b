Imports Newtonsoft.Json

''' <summary>
''' Serializes the inherited access_token together with cashier in one flat object.
''' </summary>
Friend Class NbaCloseShiftParameters
    Inherits NbaAccessTokenParameters
    <JsonProperty("cashier")>
    Public Property Cashier As String
End Class
