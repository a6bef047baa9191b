''' <summary>
''' Plain holder for source and runtime paths; every path defaults to an empty string rather than
''' Nothing.
''' </summary>
Public Class HostingDeploymentResult
    Public Property SourceHostedApiDirectory As String = ""
    Public Property SourceServiceDirectory As String = ""
    Public Property RuntimeHostedApiDirectory As String = ""
    Public Property RuntimeServiceExecutable As String = ""
    Public Property RuntimeEntryFile As String = ""
End Class
