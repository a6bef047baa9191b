''' <summary>
''' DataPAY nəqliyyat xətalarının detallarını ehtiva edən exception.
''' </summary>
Friend Class DataPayCashRegisterException
    Inherits Exception

    ''' <summary>
    ''' Status code and error code are stored exactly as the caller passed them, and neither is
    ''' checked here.
    ''' </summary>
    Public ReadOnly Property StatusCode As Integer
    Public ReadOnly Property ErrorCode As Integer
    Public ReadOnly Property ResponseBody As String

    ''' <summary>
    ''' The message becomes the base Exception.Message, and the raw response body is kept unchanged
    ''' so callers can inspect it.
    ''' </summary>
    Public Sub New(statusCode As Integer, errorCode As Integer, message As String, responseBody As String)
        MyBase.New(message)
        Me.StatusCode = statusCode
        Me.ErrorCode = errorCode
        Me.ResponseBody = responseBody
    End Sub
End Class
