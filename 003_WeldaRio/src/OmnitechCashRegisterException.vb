Friend Class OmnitechCashRegisterException : Inherits Exception
    ''' <summary>
    ''' Message goes to the base Exception, while the device's error code and raw response text are
    ''' kept read-only for callers.
    ''' </summary>
    Public Sub New(errorCode As Integer, message As String, responseBody As String)
        MyBase.New(message)
        Me.ErrorCode = errorCode
        Me.ResponseBody = responseBody
    End Sub

    Public ReadOnly Property ErrorCode As Integer
    Public ReadOnly Property ResponseBody As String
End Class
