' Runs an aiosmtpd server in a python3 process, storing each received message as a file in a
' Maildir folder unique to this instance, and reads those files back for asserts. The constructor
' returns once port 587 accepts a connection. Messages decodes base64 or quoted-printable bodies
' into searchable text, and Dispose stops the process and deletes the folder.
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' The SMTP server MailAgent reaches (its host name points at 127.0.0.1 on this machine): Debian's
''' aiosmtpd on port 587, keeping each message it receives in a Maildir folder.
''' </summary>
Friend NotInheritable Class SmtpSink
    Implements IDisposable

    Private ReadOnly server As Process
    ''' <summary>
    ''' A new GUID per sink keeps one test's messages out of another's folder.
    ''' </summary>
    Private ReadOnly mailDir As String = Path.Combine(Path.GetTempPath(), "sendmail-sink-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        server = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:587 -c aiosmtpd.handlers.Mailbox " & mailDir) With {.UseShellExecute = False})
        ' Up to 100 connection tries, 200 ms apart (about 20 seconds). A connection that succeeds
        ' is closed at once and only proves the server listens.
        For i = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", 587)
                End Using
                Return
            Catch ex As SocketException
                Threading.Thread.Sleep(200)
            End Try
        Next
        Throw New InvalidOperationException("The SMTP sink did not start.")
    End Sub

    ''' <summary>The messages received so far, each as its headers and decoded body text.</summary>
    Public Function Messages() As List(Of String)
        Dim folder = Path.Combine(mailDir, "new")
        ' The Maildir "new" folder appears only with the first delivered message, so before that
        ' the result is an empty list.
        If Not Directory.Exists(folder) Then Return New List(Of String)()
        Return Directory.GetFiles(folder).Select(Function(f) Decode(File.ReadAllText(f))).ToList()
    End Function

    Private Shared Function Decode(raw As String) As String
        ' Headers end at the first empty line of bare LF line ends. A file without such a break
        ' comes back unchanged.
        Dim split = raw.IndexOf(vbLf & vbLf, StringComparison.Ordinal)
        If split < 0 Then Return raw
        Dim head = raw.Substring(0, split)
        Dim body = raw.Substring(split + 2)
        If Regex.IsMatch(head, "Content-Transfer-Encoding:\s*base64", RegexOptions.IgnoreCase) Then
            body = Encoding.UTF8.GetString(Convert.FromBase64String(Regex.Replace(body, "\s", "")))
        ElseIf Regex.IsMatch(head, "Content-Transfer-Encoding:\s*quoted-printable", RegexOptions.IgnoreCase) Then
            ' Soft breaks (a trailing =) are removed first. Then each =XX becomes one byte and
            ' every other character its UTF-8 bytes, so a=3Db gives a=b.
            Dim bytes = Regex.Replace(body, "=\r?\n", "")
            Dim decoded As New List(Of Byte)()
            Dim i = 0
            While i < bytes.Length
                If bytes(i) = "="c AndAlso i + 2 < bytes.Length Then
                    decoded.Add(Convert.ToByte(bytes.Substring(i + 1, 2), 16)) : i += 3
                Else
                    decoded.AddRange(Encoding.UTF8.GetBytes(bytes(i))) : i += 1
                End If
            End While
            body = Encoding.UTF8.GetString(decoded.ToArray())
        End If
        Return head & vbLf & vbLf & body
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            ' Kill throws InvalidOperationException once the process has ended; that is ignored so
            ' the folder is still removed.
            server.Kill()
            server.WaitForExit(5000)
        Catch ex As InvalidOperationException
        End Try
        server.Dispose()
        If Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
    End Sub
End Class
