Imports Newtonsoft.Json

''' <summary>
''' Login body sent as pin, role and cashregister_factory_number, all passed through as plain
''' strings.
''' </summary>
Friend Class NbaLoginParameters
    <JsonProperty("pin")>
    Public Property Pin As String
    <JsonProperty("role")>
    Public Property Role As String
    <JsonProperty("cashregister_factory_number")>
    Public Property CashRegisterFactoryNumber As String
End Class
