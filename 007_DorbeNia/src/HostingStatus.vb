Imports System

''' <summary>
''' Windows Service və UI üçün paylaşılan runtime statusu.
''' </summary>
Public Class HostingStatus
    ''' <summary>
    ''' Plain settable properties with no logic, so the object round-trips through Newtonsoft.Json
    ''' as the status file. Every string starts as an empty string rather than Nothing.
    ''' </summary>
    Public Property ServiceRunning As Boolean
    Public Property LocalHostRunning As Boolean
    Public Property TokenServiceRunning As Boolean
    Public Property LocalUrl As String = ""
    Public Property PublicUrl As String = ""
    Public Property Message As String = ""
    Public Property LastError As String = ""
    Public Property HostedAppLastLine As String = ""
    Public Property TokenServiceLastLine As String = ""
    Public Property HostedAppProcessId As Integer?
    Public Property TokenServiceProcessId As Integer?
    Public Property ServiceStartedAt As DateTimeOffset?
    Public Property LastFailureAt As DateTimeOffset?
    Public Property LastFailureCategory As String = ""
    Public Property LastFailureMessage As String = ""
    Public Property HostedAppLastExitCode As Integer?
    Public Property HostedAppRestartCount As Integer
    ''' <summary>
    ''' Stays at DateTimeOffset.MinValue until HostingSettingsStore.SaveStatus sets it to the
    ''' current time on each write. A freshly built status, or the empty one LoadStatus returns when
    ''' no file exists, still carries MinValue.
    ''' </summary>
    Public Property UpdatedAt As DateTimeOffset = DateTimeOffset.MinValue
End Class
