''' <summary>
''' Immutable result that can only be built through the three shared factory methods, because the
''' constructor is private.
''' </summary>
Public NotInheritable Class PrintAgentInstallResult
    Public ReadOnly Property Succeeded As Boolean
    Public ReadOnly Property AlreadyRunning As Boolean
    Public ReadOnly Property Message As String
    Public ReadOnly Property AgentVersion As String

    Private Sub New(succeeded As Boolean, alreadyRunning As Boolean, message As String, agentVersion As String)
        Me.Succeeded = succeeded
        Me.AlreadyRunning = alreadyRunning
        ' Null message or version become empty strings, so callers never see Nothing.
        Me.Message = If(message, "")
        Me.AgentVersion = If(agentVersion, "")
    End Sub

    ''' <summary>
    ''' Both flags are true, and the version appears in the message and in AgentVersion.
    ''' </summary>
    Public Shared Function Existing(version As String) As PrintAgentInstallResult
        Return New PrintAgentInstallResult(True, True, $"Print Agent artıq quraşdırılıb və hazırda işləyir. Versiya: {version}", version)
    End Function

    Public Shared Function Installed(version As String) As PrintAgentInstallResult
        Return New PrintAgentInstallResult(True, False, $"Print Agent uğurla quraşdırıldı və işə başladı. Versiya: {version}", version)
    End Function

    ''' <summary>
    ''' Succeeded and AlreadyRunning are false, and AgentVersion is always empty.
    ''' </summary>
    Public Shared Function Failed(message As String) As PrintAgentInstallResult
        Return New PrintAgentInstallResult(False, False, message, "")
    End Function
End Class
