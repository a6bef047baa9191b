Imports DorbeNia
Namespace Global.Foundation.Runtime
''' <summary>
''' Connect request for the licensing service; each property name is also its JSON key.
''' </summary>
Public NotInheritable Class ConnectRequest
    Public Property UserName As String
    Public Property Password As String
    Public Property ComputerName As String
    Public Property IpAdress As String
End Class
End Namespace
