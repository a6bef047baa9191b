Imports System
Imports System.IO

''' <summary>
''' Quraşdırılmış və ya development build çıxışındakı Hosting paketlərini tapır.
''' </summary>
Public NotInheritable Class HostingPackageLocator
    Public Const HostedApiFolderName As String = "HostedApi"
    Public Const ServiceFolderName As String = "Service"
    Public Const ServiceExecutableName As String = "GalteLin.Service.exe"

    Private Sub New()
    End Sub

    ''' <summary>
    ''' Checks three places in order: a HostedApi folder inside baseDirectory, one level up, and
    ''' four levels up. The first folder that exists wins.
    ''' </summary>
    Public Shared Function ResolveHostedApi(baseDirectory As String) As String
        Dim candidates As String() = {
            Path.Combine(baseDirectory, HostedApiFolderName),
            Path.GetFullPath(Path.Combine(baseDirectory, "..", HostedApiFolderName)),
            Path.GetFullPath(Path.Combine(baseDirectory, "..", "..", "..", "..", HostedApiFolderName))
        }

        For Each candidate As String In candidates
            If Directory.Exists(candidate) Then
                Return candidate
            End If
        Next

        ' When none exists, the first candidate is returned anyway, so the result is never empty
        ' and callers must check that the folder exists themselves.
        Return candidates(0)
    End Function

    ''' <summary>
    ''' Prefers a top-level .exe. Without one, it uses a runtimeconfig.json whose matching DLL
    ''' exists. It returns an empty string when the folder is missing or nothing matches.
    ''' </summary>
    Public Shared Function ResolveEntryFile(apiDirectory As String) As String
        If Not Directory.Exists(apiDirectory) Then
            Return ""
        End If

        ' Case-insensitive sorting keeps the choice stable when there are several executables; for
        ' example, Api.exe is chosen before Web.exe.
        Dim exeRuntimeFile = Directory.
            EnumerateFiles(apiDirectory, "*.exe", SearchOption.TopDirectoryOnly).
            OrderBy(Function(path) path, StringComparer.OrdinalIgnoreCase).
            FirstOrDefault()

        If Not String.IsNullOrWhiteSpace(exeRuntimeFile) Then
            Return exeRuntimeFile
        End If

        For Each runtimeConfig As String In Directory.
            EnumerateFiles(apiDirectory, "*.runtimeconfig.json", SearchOption.TopDirectoryOnly).
            OrderBy(Function(path) path, StringComparer.OrdinalIgnoreCase)
            ' Removing the extension twice turns "Shop.Api.runtimeconfig.json" into "Shop.Api", so
            ' the candidate DLL is "Shop.Api.dll".
            Dim assemblyName As String = Path.GetFileNameWithoutExtension(Path.GetFileNameWithoutExtension(runtimeConfig))
            Dim dllCandidate As String = Path.Combine(apiDirectory, $"{assemblyName}.dll")
            If File.Exists(dllCandidate) Then
                Return dllCandidate
            End If
        Next

        Return ""
    End Function

    Public Shared Function ResolveServiceExecutable(baseDirectory As String) As String
        Dim serviceDir = ResolveServiceDirectory(baseDirectory)
        Return Path.Combine(serviceDir, ServiceExecutableName)
    End Function

    ''' <summary>
    ''' Unlike ResolveHostedApi, a candidate counts only if it contains the service executable, not
    ''' merely if the folder exists. The last candidate points into a Release build output folder
    ''' four levels up.
    ''' </summary>
    Public Shared Function ResolveServiceDirectory(baseDirectory As String) As String
        Dim candidates As String() = {
            Path.Combine(baseDirectory, ServiceFolderName),
            Path.GetFullPath(Path.Combine(baseDirectory, "..", ServiceFolderName)),
            Path.GetFullPath(Path.Combine(baseDirectory, "..", "..", "..", "..", "GalteLin.Service", "bin", "Release", "net8.0-windows"))
        }

        For Each candidate As String In candidates
            If File.Exists(Path.Combine(candidate, ServiceExecutableName)) Then
                Return candidate
            End If
        Next

        ' Falls back to the first candidate, so ResolveServiceExecutable always returns a path
        ' even when no executable exists there.
        Return candidates(0)
    End Function
End Class
