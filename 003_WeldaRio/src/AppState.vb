''' <summary>
''' Shared module fields that default to no pending update and an empty message.
''' </summary>
Friend Module AppState
    Public NeedUpdate As Boolean = False
    Public UpdateMessage As String = ""
End Module
