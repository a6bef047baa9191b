Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports Foundation.Runtime

''' <summary>
''' Static-only service; the private constructor prevents instances. Scheduled sends go Start, then
''' the timer, then TimerElapsed, then SendIfDue, which snapshots the log and calls SendSnapshot.
''' SendTestEmail uses the same snapshot-and-send path on the caller's thread but skips the due-time
''' check.
''' </summary>
Public NotInheritable Class PerakendeLogEmailService
    Private Const SubjectConst As String = "SelviRo Hesabat"
    Private Const SmtpServer As String = "smtp.report-mailer.example"
    Private Const SmtpPort As Integer = 587
    Private Const SmtpUser As String = "logs@report-mailer.example"
    Private Const SmtpPass As String = "<SMTP_PASSWORD>"
    ''' <summary>
    ''' Kept in a shared field so the timer stays referenced for the life of the process; Start
    ''' creates it once.
    ''' </summary>
    Private Shared _timer As Threading.Timer
    Private Shared ReadOnly ServiceLock As New Object()
    ''' <summary>
    ''' Read and set under ServiceLock, so repeated or concurrent Start calls create only one timer.
    ''' </summary>
    Private Shared _started As Boolean = False
    ''' <summary>
    ''' A 0 or 1 flag that TimerElapsed swaps atomically. A value of 1 means a send pass is running,
    ''' so an overlapping timer tick or CheckNow call returns at once instead of sending twice.
    ''' </summary>
    Private Shared _sending As Integer = 0

    Private Sub New()
    End Sub

    Public Shared Sub Start()
        SyncLock ServiceLock
            If _started Then Return
            _started = True
            ' The first tick comes after one minute and then every 15 minutes. Each tick only
            ' checks whether a send is due; the real spacing between emails comes from the
            ' interval setting read in SendIfDue.
            _timer = New Threading.Timer(AddressOf TimerElapsed, Nothing, TimeSpan.FromMinutes(1), TimeSpan.FromMinutes(15))
        End SyncLock
        ' Reached only by the first Start, because later calls return from inside the SyncLock.
        PerakendeSatisLogger.Info(
            "PerakendeLogEmailService.Start",
            "Log email servisi aktiv edildi.")
    End Sub

    ''' <summary>
    ''' Queues one due-check on the thread pool and returns at once. It shares the _sending guard
    ''' with the timer and goes through SendIfDue, so it is skipped while a pass runs and still
    ''' respects the interval.
    ''' </summary>
    Public Shared Sub CheckNow()
        Threading.ThreadPool.QueueUserWorkItem(
            Sub(state)
                TimerElapsed(Nothing)
            End Sub)
    End Sub

    ''' <summary>
    ''' Ignores the enabled settings and the last-sent time, and never updates
    ''' perakendeLogEmailLastSentUtc, so it does not move the next scheduled send. SMTP and file
    ''' errors reach the caller, and the Finally still removes the snapshot.
    ''' </summary>
    Public Shared Function SendTestEmail(emailTo As String) As String
        Dim recipients = ParseRecipients(emailTo)
        If recipients.Count = 0 Then
            Throw New InvalidOperationException("Email unvani bosdur.")
        End If

        Dim logPath = PerakendeSatisLogger.CurrentLogPath
        Dim snapshotPath As String = Nothing
        Dim sourceInfo As FileInfo = Nothing
        Try
            ' Flushing before the size test lets queued entries reach the file and count toward
            ' its length.
            PerakendeSatisLogger.Flush()
            ' When the current log is missing or empty, a small generated file is attached
            ' instead, so a test always carries an attachment. The body then reports the generated
            ' file's name and size.
            If File.Exists(logPath) AndAlso New FileInfo(logPath).Length > 0L Then
                snapshotPath = CreateSnapshot(logPath)
                sourceInfo = New FileInfo(logPath)
            Else
                snapshotPath = CreateTestLogSnapshot()
                sourceInfo = New FileInfo(snapshotPath)
            End If
            SendSnapshot(recipients, snapshotPath, sourceInfo, True)
            PerakendeSatisLogger.Info(
                "PerakendeLogEmailService.SendTestEmail",
                "Test log email gonderildi. Qebul edenler: " & String.Join(", ", recipients.ToArray()))
            Return "Test email gonderildi: " & String.Join(", ", recipients.ToArray())
        Finally
            DeleteQuietly(snapshotPath)
        End Try
    End Function

    ''' <summary>
    ''' Exchange returns the previous value; if it was already 1, another pass owns the send.
    ''' Exceptions are logged, not rethrown, because an unhandled exception on a pool thread ends
    ''' the process. The flag is reset in Finally so a failed pass does not block later ticks.
    ''' </summary>
    Private Shared Sub TimerElapsed(state As Object)
        If Threading.Interlocked.Exchange(_sending, 1) = 1 Then Return
        Try
            SendIfDue()
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Log email servisi xetasi.")
        Finally
            Threading.Interlocked.Exchange(_sending, 0)
        End Try
    End Sub

    ''' <summary>
    ''' Every early Return leaves the last-sent time unchanged, so the next tick checks again. For
    ''' example, a setting of 0 becomes 1 hour through Math.Max; with the last send at 10:00 UTC, a
    ''' tick at 10:40 returns and a tick at 11:05 sends.
    ''' </summary>
    Private Shared Sub SendIfDue()
        If Not My.Settings.perakendeLogEnabled Then Return
        If Not My.Settings.perakendeLogEmailEnabled Then Return
        Dim recipients = ParseRecipients(My.Settings.perakendeLogEmailTo)
        If recipients.Count = 0 Then Return

        Dim intervalHours = Math.Max(1, My.Settings.perakendeLogEmailIntervalHours)
        Dim nowUtc = DateTime.UtcNow
        Dim lastUtc = ReadLastSentUtc()
        ' A missing or unparsable last-sent value counts as never sent, so the first eligible tick
        ' sends.
        If lastUtc.HasValue AndAlso nowUtc.Subtract(lastUtc.Value) < TimeSpan.FromHours(intervalHours) Then Return

        Dim logPath = PerakendeSatisLogger.CurrentLogPath
        If Not File.Exists(logPath) Then Return
        ' Length is read here, before Flush, so the size shown in the body is the size at this
        ' check and can be smaller than the attached copy.
        Dim sourceInfo = New FileInfo(logPath)
        If sourceInfo.Length = 0L Then Return

        Dim snapshotPath As String = Nothing
        Try
            PerakendeSatisLogger.Flush()
            ' The copy is sent instead of the live file, so the logger can keep appending while
            ' the mail is built and sent.
            snapshotPath = CreateSnapshot(logPath)
            SendSnapshot(recipients, snapshotPath, sourceInfo, False)
            ' Stored only after Send returns; a failed send throws past this point, so the next
            ' tick retries. The round-trip "o" format matches the invariant, universal parse in
            ' ReadLastSentUtc.
            My.Settings.perakendeLogEmailLastSentUtc = nowUtc.ToString("o", CultureInfo.InvariantCulture)
            My.Settings.Save()
            PerakendeSatisLogger.Info(
                "PerakendeLogEmailService.SendIfDue",
                "Log email gonderildi. Qebul edenler: " & String.Join(", ", recipients.ToArray()))
        Finally
            DeleteQuietly(snapshotPath)
        End Try
    End Sub

    Private Shared Function ParseRecipients(raw As String) As List(Of String)
        If String.IsNullOrWhiteSpace(raw) Then Return New List(Of String)()
        Return raw _
            .Split(New Char() {","c, ";"c, ControlChars.Cr, ControlChars.Lf, ControlChars.Tab}, StringSplitOptions.RemoveEmptyEntries) _
            .Select(Function(item) item.Trim()) _
            .Where(Function(item) item.Length > 0) _
            .Distinct(StringComparer.OrdinalIgnoreCase) _
            .ToList()
    End Function

    Private Shared Function ReadLastSentUtc() As DateTime?
        Dim raw = My.Settings.perakendeLogEmailLastSentUtc
        If String.IsNullOrWhiteSpace(raw) Then Return Nothing
        Dim parsed As DateTime
        ' AssumeUniversal treats a value with no offset as UTC, and AdjustToUniversal returns it
        ' with Kind Utc. The subtraction against DateTime.UtcNow in SendIfDue therefore compares
        ' like with like.
        If DateTime.TryParse(raw, CultureInfo.InvariantCulture, DateTimeStyles.AdjustToUniversal Or DateTimeStyles.AssumeUniversal, parsed) Then
            Return parsed
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Copies into a temp subfolder under the log name plus a GUID, so test and scheduled sends
    ''' never collide. FileShare.ReadWrite lets the open succeed while the logger appends, and
    ''' CreateNew fails rather than overwrite an existing file.
    ''' </summary>
    Private Shared Function CreateSnapshot(logPath As String) As String
        Dim snapshotFolder = Path.Combine(Path.GetTempPath(), "SelviRoPerakendeLogs")
        Directory.CreateDirectory(snapshotFolder)
        Dim snapshotPath = Path.Combine(
            snapshotFolder,
            Path.GetFileNameWithoutExtension(logPath) & "-" & Guid.NewGuid().ToString("N") & ".txt")

        Using source As New FileStream(logPath, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using target As New FileStream(snapshotPath, FileMode.CreateNew, FileAccess.Write, FileShare.None)
                source.CopyTo(target)
            End Using
        End Using
        Return snapshotPath
    End Function

    ''' <summary>
    ''' Used only by SendTestEmail when the log has no content. It writes UTF-8 text with the local
    ''' time, the machine name and the licence display text.
    ''' </summary>
    Private Shared Function CreateTestLogSnapshot() As String
        Dim snapshotFolder = Path.Combine(Path.GetTempPath(), "SelviRoPerakendeLogs")
        Directory.CreateDirectory(snapshotFolder)
        Dim snapshotPath = Path.Combine(
            snapshotFolder,
            "perakende-satis-test-" & Guid.NewGuid().ToString("N") & ".txt")

        Dim sb As New StringBuilder()
        sb.AppendLine("SelviRo test log emailidir.")
        sb.AppendLine("Vaxt: " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
        sb.AppendLine("Komputer: " & Environment.MachineName)
        sb.AppendLine("Lisenziya: " & GetLicenseInfo().DisplayText)
        File.WriteAllText(snapshotPath, sb.ToString(), Encoding.UTF8)
        Return snapshotPath
    End Function

    ''' <summary>
    ''' Recipients go in To, and the sending account is always added in Bcc, so every report also
    ''' reaches that mailbox. Disposing the MailMessage also disposes its Attachment, which releases
    ''' the snapshot before the caller's DeleteQuietly runs.
    ''' </summary>
    Private Shared Sub SendSnapshot(recipients As List(Of String), snapshotPath As String, originalLog As FileInfo, isTest As Boolean)
        Using message As New MailMessage()
            message.From = New MailAddress(SmtpUser, "SelviRo Log")
            For Each recipient In recipients
                message.[To].Add(recipient)
            Next
            message.Bcc.Add(SmtpUser)

            Dim licenseInfo = GetLicenseInfo()
            Dim prefix = If(isTest, "TEST - ", "")
            message.Subject = prefix & "SelviRo Hesabat - " & licenseInfo.DisplayText & " - " & Environment.MachineName & " - " & DateTime.Now.ToString("yyyy-MM-dd HH:mm")
            message.BodyEncoding = Encoding.UTF8
            message.SubjectEncoding = Encoding.UTF8
            message.IsBodyHtml = False
            message.Body = BuildBody(originalLog, isTest, licenseInfo, recipients)
            message.Attachments.Add(New Attachment(snapshotPath))

            ' Sends synchronously over SSL on port 587 with the fixed account. A failure throws
            ' out through the callers' Finally blocks, which still delete the snapshot.
            Using client As New SmtpClient(SmtpServer, SmtpPort)
                client.Credentials = New NetworkCredential(SmtpUser, SmtpPass)
                client.EnableSsl = True
                client.Send(message)
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' logInfo describes the file whose copy is attached, so the name shown is the daily log name
    ''' rather than the temp copy's name.
    ''' </summary>
    Private Shared Function BuildBody(logInfo As FileInfo, isTest As Boolean, licenseInfo As LicenseEmailInfo, recipients As List(Of String)) As String
        Dim sb As New StringBuilder()
        If isTest Then
            sb.AppendLine("SelviRo perakende satis TEST log emailidir.")
        Else
            sb.AppendLine("SelviRo perakende satis log hesabatidir.")
        End If
        sb.AppendLine()
        sb.AppendLine("Mueessise: " & licenseInfo.CompanyName)
        sb.AppendLine("Lisenziya Id: " & licenseInfo.CompanyId)
        sb.AppendLine("Lisenziya: " & licenseInfo.DisplayText)
        sb.AppendLine("Sahibkar: " & licenseInfo.OwnerName)
        sb.AppendLine("Elaqe no: " & licenseInfo.PhoneNumber)
        sb.AppendLine("Log emaili: " & String.Join(", ", recipients.ToArray()))
        sb.AppendLine("Komputer: " & Environment.MachineName)
        sb.AppendLine("Windows user: " & Environment.UserName)
        sb.AppendLine("Gonderilme vaxti: " & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
        sb.AppendLine("App versiya: " & Application.ProductVersion)
        sb.AppendLine("Log qovlugu: " & PerakendeSatisLogger.LogFolderPath)
        sb.AppendLine("Log fayli: " & logInfo.Name)
        sb.AppendLine("Log olcusu: " & logInfo.Length.ToString(CultureInfo.InvariantCulture) & " bayt")
        sb.AppendLine()
        sb.AppendLine("Log fayli elavededir.")
        Return sb.ToString()
    End Function

    Private Structure LicenseEmailInfo
        Public DisplayText As String
        Public CompanyId As String
        Public CompanyName As String
        Public OwnerName As String
        Public PhoneNumber As String
        Public LicenseCount As String
    End Structure

    ''' <summary>
    ''' Tries two sources in order. The first is the account in NodeVault.LoadSnapshot; if there is
    ''' no account or the call throws, the second is the caption of giris.lisensebarctaticitem.
    ''' Every field starts non-null, so the subject and BuildBody can concatenate without checks,
    ''' and a failure in either source leaves the defaults.
    ''' </summary>
    Private Shared Function GetLicenseInfo() As LicenseEmailInfo
        Dim info As New LicenseEmailInfo()
        info.DisplayText = "Lisenziya bilinmir"
        info.CompanyId = ""
        info.CompanyName = ""
        info.OwnerName = ""
        info.PhoneNumber = ""
        info.LicenseCount = ""

        Try
            Dim snapshot = NodeVault.LoadSnapshot()
            If snapshot IsNot Nothing AndAlso snapshot.Account IsNot Nothing Then
                info.CompanyId = Convert.ToString(snapshot.Account.Id).Trim()
                info.CompanyName = Convert.ToString(snapshot.Account.Title).Trim()
                info.OwnerName = Convert.ToString(snapshot.Account.CustromerName).Trim()
                info.PhoneNumber = Convert.ToString(snapshot.Account.PhoneNumber).Trim()
                info.LicenseCount = Convert.ToString(snapshot.Account.SeatCount).Trim()
                ' Prefers the title, then the Id. If both are blank the default text stays, and
                ' the method still returns without reading the caption.
                If info.CompanyName.Length > 0 Then
                    info.DisplayText = "Lisenziya " & info.CompanyName
                ElseIf info.CompanyId.Length > 0 Then
                    info.DisplayText = "Lisenziya Id " & info.CompanyId
                End If
                Return info
            End If
        Catch
        End Try

        Try
            Dim content = Convert.ToString(giris.lisensebarctaticitem.Caption).Trim()
            ' The caption replaces the default only when it is non-empty and matches neither
            ' spelling of the label, compared case-insensitively.
            If content.Length > 0 AndAlso Not content.Equals("Lisenziyasız Versiya", StringComparison.OrdinalIgnoreCase) AndAlso Not content.Equals("Lisenziyasiz Versiya", StringComparison.OrdinalIgnoreCase) Then
                info.DisplayText = content
            End If
        Catch
        End Try

        Return info
    End Function

    ''' <summary>
    ''' Accepts Nothing, which is what callers pass when snapshot creation failed before assignment.
    ''' It swallows delete errors so they never hide the exception already leaving a Finally.
    ''' </summary>
    Private Shared Sub DeleteQuietly(path As String)
        If String.IsNullOrWhiteSpace(path) Then Return
        Try
            If File.Exists(path) Then
                File.Delete(path)
            End If
        Catch
        End Try
    End Sub
End Class
