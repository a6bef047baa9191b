' Stand-in for the System.ServiceProcess.ServiceController members that 007's hosting code calls
' (WindowsServiceManager, TokenTunnelServiceManager), compiled into the program as linked source
' (not the framework's code): Mono does not implement ServiceController.GetServices. It answers as
' the service manager of this machine, on which no Windows service is installed: GetServices lists
' none, and a controller of a service that is not there refuses to start, stop or wait, as the
' framework's does. ServiceControllerStatus stays the framework's.
Namespace Global.System.ServiceProcess

    Public Class ServiceController
        Implements IDisposable

        Public ReadOnly Property ServiceName As String
        Public ReadOnly Property DisplayName As String

        ''' <summary>Controllers come only from GetServices.</summary>
        Private Sub New()
        End Sub

        ''' <summary>The Windows services installed on this machine: none.</summary>
        Public Shared Function GetServices() As ServiceController()
            Return Array.Empty(Of ServiceController)()
        End Function

        Public ReadOnly Property Status As ServiceControllerStatus
            Get
                Throw NotFound()
            End Get
        End Property

        Public Sub Refresh()
        End Sub

        Public Sub Start()
            Throw NotFound()
        End Sub

        Public Sub [Stop]()
            Throw NotFound()
        End Sub

        Public Sub WaitForStatus(desiredStatus As ServiceControllerStatus, timeout As TimeSpan)
            Throw NotFound()
        End Sub

        Private Function NotFound() As InvalidOperationException
            Return New InvalidOperationException($"Service {ServiceName} was not found on computer '.'.")
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
