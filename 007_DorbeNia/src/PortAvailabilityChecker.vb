Imports System.Net.NetworkInformation

Public NotInheritable Class PortAvailabilityChecker
    ''' <summary>
    ''' Checks without throwing: it returns the conflict text when any active TCP listener, on any
    ''' local address, uses the port, and an empty string otherwise.
    ''' </summary>
    Public Function GetTcpPortConflictMessage(port As Integer) As String
        Dim listeners = IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpListeners()
        If listeners.Any(Function(endpoint) endpoint.Port = port) Then
            ' Port 80 gets its own message, which points to IIS or another web server as the
            ' likely holder.
            If port = 80 Then
                Return "Port 80 artıq başqa servis tərəfindən istifadə olunur. IIS/Default Web Site və ya başqa web servisi dayandırın, sonra yenidən cəhd edin."
            End If

            Return $"Port {port} artıq başqa proqram tərəfindən istifadə olunur. Portu boşaldın və ya başqa port seçin."
        End If

        Return ""
    End Function

    ''' <summary>
    ''' Runs the same listener test with the same messages as GetTcpPortConflictMessage, but throws
    ''' instead of returning text, and returns silently when nothing listens on the port.
    ''' </summary>
    Public Sub EnsureTcpPortAvailable(port As Integer)
        Dim listeners = IPGlobalProperties.GetIPGlobalProperties().GetActiveTcpListeners()
        If Not listeners.Any(Function(endpoint) endpoint.Port = port) Then
            Return
        End If

        Dim conflictMessage = If(port = 80,
            "Port 80 artıq başqa servis tərəfindən istifadə olunur. IIS/Default Web Site və ya başqa web servisi dayandırın, sonra yenidən cəhd edin.",
            $"Port {port} artıq başqa proqram tərəfindən istifadə olunur. Portu boşaldın və ya başqa port seçin.")
        Throw New HostingOperationException(conflictMessage)
    End Sub
End Class
