''' <summary>
''' Filled by HostingDatabaseCompatibilityChecker; its Failed results leave DatabaseName empty and
''' IsLocalDb False.
''' </summary>
Public Class HostingDatabaseCheckResult
    Public Property CanUseForHosting As Boolean
    Public Property IsLocalDb As Boolean
    Public Property DatabaseName As String = ""
    Public Property Message As String = ""
End Class
