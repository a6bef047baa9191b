''' <summary>
''' Default connection values kept as strings: address, port, role, PIN and factory number. The
''' private constructor prevents instances.
''' </summary>
Friend NotInheritable Class NbaCashRegisterDefaults
    Public Const Endpoint As String = "203.0.113.10"
    Public Const Port As String = "6733"
    Public Const Role As String = "admin"
    Public Const Pin As String = "YOUR_CASH_REGISTER_PIN"
    Public Const FactoryNumber As String = "123456712345670"

    Private Sub New()
    End Sub
End Class
