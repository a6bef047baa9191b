Friend NotInheritable Class OmnitechDefaults
    Public Const [Endpoint] As String = "192.168.1.55"
    ''' <summary>
    ''' Port and path share one string, joined by a slash.
    ''' </summary>
    Public Const [PortAndPath] As String = "8989/v2"
    Public Const [UserName] As String = "SuperApi"
    Public Const [Password] As String = "YOUR_PASSWORD"
    Public Const [CashRegisterSerial] As String = "123456712345670"

    ''' <summary>
    ''' The private constructor stops instantiation, so members are reached only as shared
    ''' constants.
    ''' </summary>
    Private Sub New()

    End Sub
End Class
