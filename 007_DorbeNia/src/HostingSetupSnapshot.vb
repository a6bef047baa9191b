''' <summary>
''' Collects the hosting setup state in one object. Database and Settings start as new instances,
''' and the strings start empty, so only Dependency is Nothing after construction until it is
''' assigned.
''' </summary>
Public Class HostingSetupSnapshot
    Public Property Database As New HostingDatabaseCheckResult()
    Public Property Dependency As DependencyCheckResult
    Public Property ApiPackageAvailable As Boolean
    Public Property ApiPackagePath As String = ""
    Public Property IsConfigured As Boolean
    Public Property Settings As New HostingSettings()
    Public Property ServiceStatus As String = ""
    Public Property TunnelStatus As String = ""
    Public Property ServiceRunning As Boolean
    Public Property TunnelRunning As Boolean
    Public Property IsReady As Boolean
    Public Property LocalUrl As String = ""
    Public Property PublicUrl As String = ""
    Public Property LastError As String = ""
End Class
