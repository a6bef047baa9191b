Imports System.IO

Public NotInheritable Class HostingDependencyChecker
    Private Sub New()
    End Sub

    ''' <summary>
    ''' Only major version 8 counts, and the highest one wins, for example 8.0.4 and 8.0.11 give
    ''' 8.0.11 because Version compares numerically, not as text.
    ''' </summary>
    Public Shared Function CheckAspNetCoreRuntime8() As DependencyCheckResult
        Dim versions = FindRuntimeVersions("Microsoft.AspNetCore.App").
            Where(Function(version) version.Major = 8).
            OrderByDescending(Function(version) version).
            ToList()

        If versions.Count > 0 Then
            Dim version As String = versions(0).ToString()
            Return New DependencyCheckResult(
                ".NET 8 Hosting Bundle",
                True,
                version,
                $"Installed ({version}).",
                "https://dotnet.microsoft.com/en-us/download/dotnet/8.0")
        End If

        ' When nothing is found, the result carries an empty version string and the same download
        ' link.
        Return New DependencyCheckResult(
            ".NET 8 Hosting Bundle",
            False,
            "",
            ".NET 8 ASP.NET Core runtime tapılmadı. Hosting Bundle quraşdırılmalıdır.",
            "https://dotnet.microsoft.com/en-us/download/dotnet/8.0")
    End Function

    ''' <summary>
    ''' Both Program Files locations are checked, and on a 32-bit system they can resolve to the
    ''' same folder, so Distinct drops the repeat case-insensitively.
    ''' </summary>
    Private Shared Function GetDotNetRoots() As IEnumerable(Of String)
        Return {
            Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "dotnet"),
            Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "dotnet")
        }.Where(Function(root) Directory.Exists(root)).
            Distinct(StringComparer.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Yields lazily from each root's shared folder for the given runtime name, so a version
    ''' present under both roots is yielded twice.
    ''' </summary>
    Private Shared Iterator Function FindRuntimeVersions(ByVal sharedRuntimeName As String) As IEnumerable(Of Version)
        For Each root In GetDotNetRoots()
            Dim runtimeFolder As String = Path.Combine(root, "shared", sharedRuntimeName)
            If Directory.Exists(runtimeFolder) Then
                For Each versionFolder In Directory.EnumerateDirectories(runtimeFolder)
                    Dim versionText As String = Path.GetFileName(versionFolder)
                    Dim version As Version = Nothing
                    ' Folder names that are not purely dotted numbers, such as prerelease names
                    ' like 8.0.0-rc.1, fail TryParse and are skipped.
                    If Version.TryParse(versionText, version) Then
                        Yield version
                    End If
                Next
            End If
        Next
    End Function
End Class
