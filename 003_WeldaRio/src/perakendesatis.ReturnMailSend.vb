Imports System.Text.Json
Imports System.Management
Imports System.Net
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports System.Net.Mail
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports Guna.UI2.WinForms
Imports System.Text.Json.Serialization
Partial Public Class perakendesatis

    ''' <summary>
    ''' Groups the panel, icon and value label that together make up one header card.
    ''' </summary>
    Private NotInheritable Class HeaderInfoElements
        Public Property Card As Guna2Panel
        Public Property Icon As PictureBox
        Public Property ValueLabel As Label
    End Class


    ''' <summary>
    ''' Returns at once if any argument is blank. Otherwise it builds one UTF-8, HTML, high-priority
    ''' message from SmtpUserReturn and hands it to TrySendReturnAsync on port 587, then on 465.
    ''' Errors are logged, not thrown to the caller.
    ''' </summary>
    Private Async Function SendReturnReportEmailAsync(ByVal toEmail As String, ByVal subject As String, ByVal body As String) As Task
        If String.IsNullOrWhiteSpace(toEmail) OrElse String.IsNullOrWhiteSpace(subject) OrElse String.IsNullOrWhiteSpace(body) Then
            Return
        End If

        Try
            ' This sets ServicePointManager for the whole process, so every later connection is
            ' limited to TLS 1.2, not just this mail.
            System.Net.ServicePointManager.SecurityProtocol = System.Net.SecurityProtocolType.Tls12
        Catch ex As Exception
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(SendReturnReportEmailAsync))
        End Try

        Try
            Using msg As New MailMessage()
                msg.From = New MailAddress(SmtpUserReturn, "SelviRo")
                msg.To.Add(toEmail.Trim())
                msg.Subject = subject
                msg.SubjectEncoding = Encoding.UTF8
                msg.BodyEncoding = Encoding.UTF8
                msg.HeadersEncoding = Encoding.UTF8
                msg.Body = body
                msg.IsBodyHtml = True
                msg.Priority = MailPriority.High
                ' Each header is removed before it is added so it appears only once. If this
                ' fails, the failure is logged and the message is still sent.
                Try
                    msg.Headers.Remove("X-Priority")
                    msg.Headers.Remove("Importance")
                    msg.Headers.Add("X-Priority", "1")
                    msg.Headers.Add("Importance", "High")
                Catch ex As Exception
                    PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(SendReturnReportEmailAsync))
                End Try

                ' TrySendReturnAsync reports failure as False instead of throwing, so a failed 587
                ' attempt falls through to 465 with the same message object.
                Dim sent As Boolean = Await TrySendReturnAsync(msg, SmtpServerReturn, 587, True)
                If sent Then Return

                sent = Await TrySendReturnAsync(msg, SmtpServerReturn, 465, True)
                ' If both attempts fail, the caller is told nothing. Only the per-attempt log
                ' entries record it.
                If sent Then Return
            End Using
        Catch ex As Exception
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(SendReturnReportEmailAsync))
        End Try
    End Function

    ' TrySendReturnAsync (Gerçək Göndərmə Hissəsi)
    Private Async Function TrySendReturnAsync(ByVal msg As MailMessage, ByVal host As String, ByVal port As Integer, ByVal enableSsl As Boolean) As Task(Of Boolean)
        ' "-" stays in the log line if the recipient list cannot be read.
        Dim toRaw As String = "-"
        Try
            toRaw = String.Join(",", msg.To.Select(Function(x) x.Address))
        Catch ex As Exception
            PerakendeSatisLogger.WriteHidden("Bare Catch", NameOf(TrySendReturnAsync))
        End Try

        Dim dbg As String = "Host=" & host & "; Port=" & port & "; SSL=" & enableSsl & "; To=" & toRaw
        Try
            ReturnEmailLog("CƏHD", dbg)

            ' Each attempt creates its own client, which is disposed when the attempt ends.
            Using smtp As New SmtpClient(host, port)
                smtp.EnableSsl = enableSsl
                smtp.Credentials = New NetworkCredential(SmtpUserReturn, SmtpPassReturn)
                smtp.DeliveryMethod = SmtpDeliveryMethod.Network
                smtp.Timeout = 5000
                Await smtp.SendMailAsync(msg)
            End Using

            ReturnEmailLog("UĞURLU", dbg)
            Return True
        Catch ex As Exception
            ' A failure is written twice, once to the general logger and once to the return-email
            ' log with the attempt details.
            PerakendeSatisLogger.Write(ex)
            ReturnEmailLog("UĞURSUZ", dbg, ex)
            Return False
        End Try
    End Function

End Class
