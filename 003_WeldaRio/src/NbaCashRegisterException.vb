Friend Class NbaCashRegisterException
    Inherits Exception

    ''' <summary>
    ''' Null when the failure carries no register error code and only a message or inner exception
    ''' applies.
    ''' </summary>
    Public ReadOnly Property ErrorCode As Integer?

    Public Sub New(message As String, Optional errorCode As Integer? = Nothing, Optional innerException As Exception = Nothing)
        MyBase.New(message, innerException)
        Me.ErrorCode = errorCode
    End Sub
End Class
