''' <summary>
''' Register operation names kept as shared string constants, so every caller uses the same
''' spelling. The class cannot be instantiated.
''' </summary>
Friend NotInheritable Class NbaOperationId
    Public Const GetInfo As String = "getInfo"
    ''' <summary>
    ''' The value is "toLogin", not "login".
    ''' </summary>
    Public Const Login As String = "toLogin"
    Public Const GetShiftStatus As String = "getShiftStatus"
    Public Const OpenShift As String = "openShift"
    Public Const CreateDocument As String = "createDocument"
    Public Const GetXReport As String = "getXReport"
    Public Const CloseShift As String = "closeShift"
    Public Const PrintReceiptCopy As String = "printReceiptCopy"
    Public Const GetPeriodicZReport As String = "getPeriodicZReport"

    Private Sub New()
    End Sub
End Class
