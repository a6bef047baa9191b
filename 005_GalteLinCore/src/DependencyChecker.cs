/*
 * Checks for an installed ASP.NET Core shared runtime of major version 8 or later. It lists the
 * version-named folders under shared\Microsoft.AspNetCore.App in the dotnet folder of each Program
 * Files directory. It only reads the disk and runs no dotnet command, so runtimes installed
 * anywhere else are not found. The result names the highest version found, or carries a
 * not-installed message.
 */
namespace GalteLin.Core;

public static class DependencyChecker
{
    public static DependencyCheckResult CheckAspNetCoreRuntime8()
    {
        // Newer major versions count as well: 8.0.11 and 9.0.0 together give 9.0.0. Folder names
        // that Version cannot parse, such as 9.0.0-rc.1, are skipped.
        var versions = FindRuntimeVersions("Microsoft.AspNetCore.App")
            .Where(version => version.Major >= 8)
            .OrderDescending()
            .ToList();

        if (versions.Count > 0)
        {
            var version = versions[0].ToString();
            return new DependencyCheckResult(
                ".NET 8 ASP.NET Core Runtime / Hosting Bundle",
                IsInstalled: true,
                Version: version,
                Message: $"Installed ({version}).",
                DownloadUrl: "https://dotnet.microsoft.com/en-us/download/dotnet/8.0");
        }

        return new DependencyCheckResult(
            ".NET 8 ASP.NET Core Runtime / Hosting Bundle",
            IsInstalled: false,
            Version: string.Empty,
            Message: ".NET 8 ASP.NET Core runtime tapilmadi. API host etmek ucun Hosting Bundle yukleyin.",
            DownloadUrl: "https://dotnet.microsoft.com/en-us/download/dotnet/8.0");
    }

    private static IEnumerable<Version> FindRuntimeVersions(string sharedRuntimeName)
    {
        foreach (var dotnetRoot in GetDotNetRoots())
        {
            var runtimeRoot = Path.Combine(dotnetRoot, "shared", sharedRuntimeName);
            if (!Directory.Exists(runtimeRoot))
            {
                continue;
            }

            foreach (var directory in Directory.EnumerateDirectories(runtimeRoot))
            {
                if (Version.TryParse(Path.GetFileName(directory), out var version))
                {
                    yield return version;
                }
            }
        }
    }

    private static IEnumerable<string> GetDotNetRoots()
    {
        // Roots that do not exist are dropped. Distinct removes the duplicate when both special
        // folders resolve to the same path, so no folder is scanned twice.
        return new[]
        {
            Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), "dotnet"),
            Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86), "dotnet")
        }
        .Where(Directory.Exists)
        .Distinct(StringComparer.OrdinalIgnoreCase);
    }
}
