''' <summary>
''' Hosting modes, as 005 GalteLin.Core declares them (same order, so saved settings agree).
''' </summary>
Public Enum HostingApplicationMode
    StaticWebsite
    AspNetCoreProcess
End Enum

Public Enum PublicAccessMode
    TokenTunnel
    StaticIp
End Enum

''' <summary>
''' Progress of a hosting install, download or print-agent step.
''' </summary>
Public Enum HostingOperationStage
    Checking
    Downloading
    WaitingForAdministrator
    Installing
    Validating
    Completed
End Enum

Public Enum HostingDiagnosticState
    Healthy
    Warning
    Failed
End Enum

Public Enum HostingDiagnosticAction
    None
    RepairHosting
End Enum

Public Enum AutomaticApiUpdateOutcome
    NotDue
    SkippedNoHosting
    Succeeded
    Cancelled
    Failed
End Enum

Public Enum MobileSetupAnswer
    Unanswered
    Yes
    No
    Skipped
End Enum

Public Enum MobileDevicePlatform
    Unanswered
    NotAnswered
    Android
    Ios
    Both
    Skipped
End Enum
