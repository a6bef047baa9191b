Imports System.IO
Imports System.Text
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

''' <summary>
''' A static-only logger that writes one file per provider. The private constructor blocks
''' instances. Each public entry point catches its own errors and passes them to
''' PerakendeSatisLogger instead of raising them to the register code.
''' </summary>
Friend NotInheritable Class FiscalJsonExchangeLogger
    Private Const LogFolderName As String = "Log"
    ''' <summary>
    ''' The cap is 5 * 1024 * 1024 = 5,242,880 bytes for the current file.
    ''' </summary>
    Private Const MaximumLogBytes As Long = 5 * 1024 * 1024
    ''' <summary>
    ''' One lock is shared by every provider, so appends and rotations on all log files run one at a
    ''' time within this process.
    ''' </summary>
    Private Shared ReadOnly FileLock As New Object()

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Builds the path base directory\Log\&lt;name&gt;LogJson.json. For example, provider "Nba
    ''' Kassa" gives NbaKassaLogJson.json, because whitespace is dropped.
    ''' </summary>
    Public Shared Function GetLogFilePath(providerName As String) As String
        Dim safeProviderName As String = NormalizeProviderFileName(providerName)
        Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, LogFolderName, safeProviderName & "LogJson.json")
    End Function

    Public Shared Sub WriteRequest(providerName As String, operationName As String, payload As String)
        WriteExchange(providerName, operationName, payload, isResponse:=False)
    End Sub

    Public Shared Sub WriteResponse(providerName As String, operationName As String, payload As String)
        WriteExchange(providerName, operationName, payload, isResponse:=True)
    End Sub

    ''' <summary>
    ''' Records only the exception's type name and message, not its stack trace. A null exception
    ''' gets an empty type and a fixed fallback message.
    ''' </summary>
    Public Shared Sub WriteFailure(providerName As String, operationName As String, exception As Exception)
        Try
            Dim details As New JObject() From {
                {"exception", If(exception Is Nothing, "", exception.GetType().FullName)},
                {"message", If(exception Is Nothing, "Naməlum xəta", exception.Message)}
            }
            WriteExchange(providerName, operationName, details.ToString(Formatting.None), isResponse:=True, isFailure:=True)
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Fiskal JSON xəta logu yazılmadı.")
        End Try
    End Sub

    Private Shared Sub WriteExchange(providerName As String, operationName As String, payload As String, isResponse As Boolean, Optional isFailure As Boolean = False)
        Try
            Dim formattedPayload As String = FormatPayload(payload)
            ' Failure takes priority over direction, so WriteFailure's header reads as a failure
            ' even though it also passes isResponse True.
            Dim direction As String = If(isFailure, "KASSA ƏMƏLİYYATINDA XƏTA",
                                       If(isResponse, "KASSADAN CAVAB ALINDI", "KASSAYA MƏLUMAT GÖNDƏRİLDİ"))

            Dim entry As New StringBuilder()
            entry.AppendLine()
            entry.AppendLine("********** " & NormalizeLabel(providerName) & " - " & direction & " **********")
            ' Local time with millisecond precision, not UTC.
            entry.AppendLine("TARİX: [" & DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & "]")
            entry.AppendLine("ƏMƏLİYYAT: " & NormalizeLabel(operationName))
            entry.AppendLine(formattedPayload)
            entry.AppendLine("-----------------------------------------")
            AppendEntry(providerName, entry.ToString())
        Catch ex As Exception
            PerakendeSatisLogger.Write(ex, "Fiskal JSON mübadilə logu yazılmadı.")
        End Try
    End Sub

    ''' <summary>
    ''' Valid JSON is re-indented, and a null or blank payload becomes "{}". Text that is not JSON
    ''' is never written: only a warning object with its character count is kept, so "abc" gives
    ''' payloadLength 3.
    ''' </summary>
    Private Shared Function FormatPayload(payload As String) As String
        If String.IsNullOrWhiteSpace(payload) Then Return "{}"

        Try
            Dim parsed = JToken.Parse(payload)
            Return parsed.ToString(Formatting.Indented)
        Catch
            Return New JObject() From {
                {"warning", "Cavab JSON formatında deyil; məxfi məlumat riski səbəbindən xam məzmun saxlanmadı."},
                {"payloadLength", payload.Length}
            }.ToString(Formatting.Indented)
        End Try
    End Function

    Private Shared Sub AppendEntry(providerName As String, entry As String)
        Dim logFilePath As String = GetLogFilePath(providerName)
        Dim logDirectory As String = Path.GetDirectoryName(logFilePath)
        Dim previousLogFilePath As String = Path.Combine(logDirectory, Path.GetFileNameWithoutExtension(logFilePath) & ".previous.json")
        ' Counted in UTF-8, the same encoding used to append, so the size check compares matching
        ' byte counts.
        Dim incomingBytes As Long = Encoding.UTF8.GetByteCount(entry)

        SyncLock FileLock
            ' The directory is created inside the lock, before rotation, so File.Move and
            ' AppendAllText always have a folder to write to.
            Directory.CreateDirectory(logDirectory)
            ' Rotation happens before the append. For example, a 5,242,000-byte file plus a
            ' 1,000-byte entry gives 5,243,000 > 5,242,880, so the file moves aside and the entry
            ' starts a new file. An entry larger than the cap on its own is still written in full.
            RotateIfRequired(logFilePath, previousLogFilePath, incomingBytes)
            File.AppendAllText(logFilePath, entry, Encoding.UTF8)
        End SyncLock
    End Sub

    ''' <summary>
    ''' Keeps only one older generation. Any existing .previous.json file is deleted and the current
    ''' file is renamed to take its place.
    ''' </summary>
    Private Shared Sub RotateIfRequired(logFile As String, previousLogFile As String, incomingBytes As Long)
        If Not File.Exists(logFile) Then Return
        If New FileInfo(logFile).Length + incomingBytes <= MaximumLogBytes Then Return

        If File.Exists(previousLogFile) Then File.Delete(previousLogFile)
        File.Move(logFile, previousLogFile)
    End Sub

    ''' <summary>
    ''' Null or blank input becomes NAMƏLUM. CR and LF become spaces so the label stays on its
    ''' single header line.
    ''' </summary>
    Private Shared Function NormalizeLabel(value As String) As String
        Dim trimmedValue As String = If(value, String.Empty).Trim()
        If trimmedValue = "" Then Return "NAMƏLUM"
        Return trimmedValue.Replace(vbCr, " ").Replace(vbLf, " ")
    End Function

    ''' <summary>
    ''' Removes invalid file-name characters and all whitespace. If nothing remains, for example
    ''' with "?/", the name falls back to "Fiscal".
    ''' </summary>
    Private Shared Function NormalizeProviderFileName(value As String) As String
        Dim label As String = NormalizeLabel(value)
        Dim invalidCharacters As Char() = Path.GetInvalidFileNameChars()
        Dim builder As New StringBuilder(label.Length)

        For Each character As Char In label
            If Array.IndexOf(invalidCharacters, character) < 0 AndAlso Not Char.IsWhiteSpace(character) Then
                builder.Append(character)
            End If
        Next

        If builder.Length = 0 Then Return "Fiscal"
        Return builder.ToString()
    End Function
End Class
