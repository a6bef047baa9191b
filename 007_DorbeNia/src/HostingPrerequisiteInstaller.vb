Imports System.IO
Imports System.Net.Http
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography.X509Certificates

''' <summary>
''' Downloads the installer to a temp file, checks its size and signer, runs it with administrator
''' rights, and always deletes the file afterwards. The caller owns the HttpClient, which this class
''' never disposes.
''' </summary>
Public NotInheritable Class HostingPrerequisiteInstaller
    Private Const HostingBundle8DownloadUrl As String = "https://aka.ms/dotnet/8.0/dotnet-hosting-win.exe"
    Private ReadOnly _httpClient As HttpClient

    Public Sub New(httpClient As HttpClient)
        If httpClient Is Nothing Then Throw New ArgumentNullException(NameOf(httpClient))
        _httpClient = httpClient
    End Sub

    Public Async Function InstallHostingBundle8Async(progress As IProgress(Of HostingOperationProgress)) As Task(Of Boolean)
        ' A "N" Guid adds 32 hex digits, so separate runs never share a file name.
        Dim installerPath = Path.Combine(Path.GetTempPath(), $"selviro-dotnet-hosting-bundle-{Guid.NewGuid():N}.exe")
        Try
            progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.Downloading, ".NET 8 Hosting Bundle üçün Microsoft serverinə qoşulur..."))
            ' ResponseHeadersRead returns once the headers arrive, so the body is streamed to disk
            ' in chunks instead of being held in memory first.
            Using response = Await _httpClient.GetAsync(HostingBundle8DownloadUrl, HttpCompletionOption.ResponseHeadersRead)
                response.EnsureSuccessStatusCode()
                ' When Content-Length is missing this is 0, which makes the copy loop report only
                ' megabytes with no percentage.
                Dim totalBytes = response.Content.Headers.ContentLength.GetValueOrDefault()
                Using source = Await response.Content.ReadAsStreamAsync()
                    Using target As New FileStream(installerPath, FileMode.Create, FileAccess.Write, FileShare.None, 81920, useAsync:=True)
                        Await CopyInstallerWithProgressAsync(source, target, totalBytes, progress)
                    End Using
                End Using
            End Using

            progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.Validating, "Endirmə tamamlandı. Microsoft rəqəmsal imzası yoxlanılır..."))
            ' Throws InvalidOperationException before anything runs if the file is too small, its
            ' signature is not trusted, or it is not signed by a Microsoft name.
            ValidateMicrosoftInstaller(installerPath)

            progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.WaitingForAdministrator, "Administrator icazəsi pəncərəsi açılır. 'Bəli' seçin. Görünmürsə Alt+Tab ilə yoxlayın."))
            ' Makes the rest of the method run as a continuation, so control returns to the caller
            ' before the elevated process starts.
            Await Task.Yield()
            ' The lambda is only a callback that reports the Installing stage;
            ' ElevatedProcessRunner decides when it runs.
            Dim exitCode = Await ElevatedProcessRunner.RunAsync(installerPath, "/install /passive /norestart", Sub() progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.Installing, "Administrator icazəsi qəbul edildi. .NET 8 Hosting Bundle quraşdırılır; bu bir neçə dəqiqə çəkə bilər...")))
            ' Exit codes 1641 and 3010 count as success, but then the final message asks for a
            ' restart and the method returns False.
            If exitCode <> 0 AndAlso exitCode <> 1641 AndAlso exitCode <> 3010 Then
                Throw New InvalidOperationException($".NET 8 Hosting Bundle quraşdırılması tamamlanmadı. Xəta kodu: {exitCode}.")
            End If
            progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.Completed, If(exitCode = 0, ".NET 8 Hosting Bundle uğurla quraşdırıldı.", ".NET 8 Hosting Bundle quraşdırıldı. Davam etməzdən əvvəl kompüteri yenidən başladın.")))
            Return exitCode = 0
        Finally
            Try
                ' Runs after success or failure. A failed delete is ignored, so it cannot replace
                ' the real result or exception.
                If File.Exists(installerPath) Then File.Delete(installerPath)
            Catch
            End Try
        End Try
    End Function

    Private Shared Function FormatMegabytes(bytes As Long) As String
        ' Uses binary megabytes, so 1,572,864 bytes becomes "1.5 MB".
        Return (bytes / 1024.0R / 1024.0R).ToString("0.0") & " MB"
    End Function

    Private Shared Sub ValidateMicrosoftInstaller(installerPath As String)
        Dim installerFile As New FileInfo(installerPath)
        ' Anything under 1,048,576 bytes counts as an incomplete download.
        If Not installerFile.Exists OrElse installerFile.Length < 1024 * 1024 Then
            Throw New InvalidOperationException("Endirilən .NET 8 Hosting Bundle faylı natamamdır.")
        End If

        Try
            ' WinVerifyTrust checks that the file matches its signature and that the signer chains
            ' to a trusted root.
            If Not IsAuthenticodeTrusted(installerPath) Then
                Throw New InvalidOperationException("Endirilən quraşdırıcının Microsoft imzası təsdiqlənmədi.")
            End If
            ' CreateFromSignedFile reads the file's embedded signing certificate and throws if the
            ' file has none. That exception is wrapped below.
            Using certificate As New X509Certificate2(X509Certificate.CreateFromSignedFile(installerPath))
                Dim signer = certificate.GetNameInfo(X509NameType.SimpleName, False)
                If signer.IndexOf("Microsoft", StringComparison.OrdinalIgnoreCase) < 0 Then
                    Throw New InvalidOperationException("Endirilən quraşdırıcının Microsoft imzası təsdiqlənmədi.")
                End If
            End Using
        Catch ex As InvalidOperationException
            ' Rethrows the method's own InvalidOperationException unchanged, so the general
            ' handler below does not wrap it.
            Throw
        Catch ex As Exception
            Throw New InvalidOperationException("Endirilən quraşdırıcının rəqəmsal imzası oxunmadı.", ex)
        End Try
    End Sub

    Private Shared Async Function CopyInstallerWithProgressAsync(source As Stream, target As Stream, totalBytes As Long, progress As IProgress(Of HostingOperationProgress)) As Task
        Dim buffer(81919) As Byte
        Dim copiedBytes As Long = 0
        Dim lastPercent = -1

        Do
            Dim bytesRead = Await source.ReadAsync(buffer, 0, buffer.Length)
            If bytesRead <= 0 Then Exit Do

            Await target.WriteAsync(buffer, 0, bytesRead)
            copiedBytes += bytesRead
            If totalBytes > 0 Then
                ' Math.Min keeps the value at 100 even if more bytes arrive than Content-Length
                ' stated. For example, 81,920 of 200,000,000 bytes rounds to 0%.
                Dim percent = Math.Min(100, CInt(copiedBytes * 100.0 / totalBytes))
                ' Reports only when the whole percentage changes, so a known-size download sends
                ' at most 101 updates.
                If percent <> lastPercent Then
                    lastPercent = percent
                    progress?.Report(HostingOperationProgress.Determinate(HostingOperationStage.Downloading, $".NET 8 Hosting Bundle endirilir: {percent}%  ({FormatMegabytes(copiedBytes)} / {FormatMegabytes(totalBytes)})", copiedBytes, totalBytes))
                End If
            Else
                ' With an unknown size, an update is sent after every chunk read.
                progress?.Report(HostingOperationProgress.Indeterminate(HostingOperationStage.Downloading, $".NET 8 Hosting Bundle endirilir: {FormatMegabytes(copiedBytes)}"))
            End If
        Loop
    End Function


    Private Shared ReadOnly WintrustActionGenericVerifyV2 As New Guid("00AAC56B-CD44-11d0-8CC2-00C04FC295EE")

    <DllImport("wintrust.dll", ExactSpelling:=True)>
    Private Shared Function WinVerifyTrust(hwnd As IntPtr, <[In]> ByRef pgActionID As Guid, pWVTData As IntPtr) As Integer
    End Function

    <StructLayout(LayoutKind.Sequential)>
    Private Structure WinTrustFileInfo
        Public cbStruct As Integer
        Public pcwszFilePath As IntPtr
        Public hFile As IntPtr
        Public pgKnownSubject As IntPtr
    End Structure

    <StructLayout(LayoutKind.Sequential)>
    Private Structure WinTrustData
        Public cbStruct As Integer
        Public pPolicyCallbackData As IntPtr
        Public pSIPClientData As IntPtr
        Public dwUIChoice As Integer
        Public fdwRevocationChecks As Integer
        Public dwUnionChoice As Integer
        Public pFile As IntPtr
        Public dwStateAction As Integer
        Public hWVTStateData As IntPtr
        Public pwszURLReference As IntPtr
        Public dwProvFlags As Integer
        Public dwUIContext As Integer
        Public pSignatureSettings As IntPtr
    End Structure

    Private Shared Function IsAuthenticodeTrusted(filePath As String) As Boolean
        Dim pathPtr = Marshal.StringToHGlobalUni(filePath)
        Dim filePtr = IntPtr.Zero
        Dim dataPtr = IntPtr.Zero
        Try
            Dim fileInfo As New WinTrustFileInfo With {.cbStruct = Marshal.SizeOf(GetType(WinTrustFileInfo)), .pcwszFilePath = pathPtr}
            filePtr = Marshal.AllocHGlobal(fileInfo.cbStruct)
            Marshal.StructureToPtr(fileInfo, filePtr, False)
            ' UI none (2), file choice (1), state action ignore (0).
            Dim data As New WinTrustData With {.cbStruct = Marshal.SizeOf(GetType(WinTrustData)), .dwUIChoice = 2, .dwUnionChoice = 1, .pFile = filePtr}
            dataPtr = Marshal.AllocHGlobal(data.cbStruct)
            Marshal.StructureToPtr(data, dataPtr, False)
            Return WinVerifyTrust(IntPtr.Zero, WintrustActionGenericVerifyV2, dataPtr) = 0
        Finally
            If dataPtr <> IntPtr.Zero Then Marshal.FreeHGlobal(dataPtr)
            If filePtr <> IntPtr.Zero Then Marshal.FreeHGlobal(filePtr)
            Marshal.FreeHGlobal(pathPtr)
        End Try
    End Function
End Class
