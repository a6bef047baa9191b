Imports System.Threading
Imports System.Windows.Forms

Public NotInheritable Class ApplicationShutdownCoordinator
    ''' <summary>
    ''' Stays 0 until exit is requested, then 1; it is an Integer so Interlocked and Volatile can
    ''' work on it.
    ''' </summary>
    Private Shared _exitRequested As Integer

    Private Sub New()
    End Sub

    Public Shared ReadOnly Property IsExitRequested() As Boolean
        Get
            Return Volatile.Read(_exitRequested) = 1
        End Get
    End Property

    ''' <summary>
    ''' Returns True once exit is requested, or when the close comes from Application.Exit, Windows
    ''' shutdown or Task Manager; a Nothing argument or any other reason returns False.
    ''' </summary>
    Public Shared Function ShouldBypassCloseGuard(e As FormClosingEventArgs) As Boolean
        If IsExitRequested Then
            Return True
        End If

        If e Is Nothing Then
            Return False
        End If

        Return e.CloseReason = CloseReason.ApplicationExitCall OrElse
               e.CloseReason = CloseReason.WindowsShutDown OrElse
               e.CloseReason = CloseReason.TaskManagerClosing
    End Function

    Public Shared Sub RequestExit(Optional source As String = "")
        ' Exchange returns the previous value, so only the first caller logs and calls
        ' Application.Exit.
        If Interlocked.Exchange(_exitRequested, 1) = 1 Then
            Return
        End If

        Try
            PerakendeSatisLogger.Info("APP_EXIT_REQUEST", If(String.IsNullOrWhiteSpace(source), "Source=Unknown", "Source=" & source))
            Application.Exit()
        Catch ex As Exception
            ' Resetting the flag lets a later call retry before the error is logged and rethrown.
            Interlocked.Exchange(_exitRequested, 0)
            PerakendeSatisLogger.Write("APP_EXIT_REQUEST", ex, "Source=" & source)
            Throw
        End Try
    End Sub
End Class
