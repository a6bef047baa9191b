Imports System.Net.NetworkInformation
Imports System.Threading

''' <summary>
''' Checks that the scale answers an ICMP ping before any SDK work, turning a missing or unreachable
''' device into a readable error.
''' </summary>
Friend NotInheritable Class RongtoScalePingProbe
    Implements IRongtoScaleAvailabilityProbe

    ''' <summary>
    ''' Per-ping wait; an unreachable scale costs at most about 1.5 seconds here.
    ''' </summary>
    Private Const TimeoutMilliseconds As Integer = 1500

    Public Sub EnsureReachable(ipAddress As String,
                               cancellationToken As CancellationToken) _
              Implements IRongtoScaleAvailabilityProbe.EnsureReachable
        cancellationToken.ThrowIfCancellationRequested()

        Try
            Using sender As New Ping()
                Dim reply As PingReply = sender.Send(ipAddress, TimeoutMilliseconds)
                ' Send blocks and cannot be interrupted, so a cancel made during the ping takes
                ' effect only here, after the reply or the timeout.
                cancellationToken.ThrowIfCancellationRequested()

                ' Any status other than Success, such as TimedOut, is reported with its status
                ' name in the message.
                If reply Is Nothing OrElse reply.Status <> IPStatus.Success Then
                    Dim failureStatus As String = If(reply Is Nothing,
                                                    "cavab yoxdur",
                                                    reply.Status.ToString())
                    Throw New RongtoScaleTransferException(
                        $"{ipAddress} ünvanlı tərəzi şəbəkədə tapılmadı ({failureStatus}). IP, kabel və şəbəkəni yoxlayın.")
                End If
            End Using
        Catch ex As PingException
            Throw New RongtoScaleTransferException(
                $"{ipAddress} ünvanlı tərəzinin şəbəkə yoxlaması alınmadı. IP, kabel və şəbəkəni yoxlayın.",
                ex)
        End Try
    End Sub
End Class
