/*
 * Tests DependencyChecker and BundledApiLocator against folders built on disk. Each test uses a
 * fresh temporary root, and the runtime check uses a "dotnet" folder in the current directory.
 * Dispose removes both.
 */
namespace GalteLin.Core.Tests;

// Checks and paths. Off Windows the Program Files folder is empty, so the checker looks
// for a "dotnet" folder in the current one.
public class ChecksAndPathsTests : IDisposable
{
    private readonly string _root = Directory.CreateTempSubdirectory("galtelin-paths").FullName;

    public void Dispose()
    {
        Directory.Delete(_root, true);
        if (Directory.Exists("dotnet")) Directory.Delete("dotnet", true);
    }

    [Fact]
    public void Checker_reports_the_highest_runtime_of_version_8_or_later()
    {
        // No "dotnet" folder exists yet, so no runtime is found.
        Assert.False(DependencyChecker.CheckAspNetCoreRuntime8().IsInstalled);

        // 7.0.5 is below 8 and is passed over, and the prerelease 9.0.1-rc.1 is not the version
        // reported. That leaves 9.0.0 as the highest.
        foreach (var version in new[] { "7.0.5", "8.0.11", "9.0.0", "9.0.1-rc.1" })
            Directory.CreateDirectory(Path.Combine("dotnet", "shared", "Microsoft.AspNetCore.App", version));
        var result = DependencyChecker.CheckAspNetCoreRuntime8();

        Assert.True(result.IsInstalled);
        Assert.Equal("9.0.0", result.Version);
    }

    [Fact]
    public void Locator_finds_the_api_folder_one_level_up_and_prefers_an_exe()
    {
        var api = Directory.CreateDirectory(Path.Combine(_root, BundledApiLocator.FolderName)).FullName;
        var bin = Directory.CreateDirectory(Path.Combine(_root, "bin")).FullName;
        // Starting from bin, the api folder is found beside it under the shared parent.
        Assert.Equal(api, BundledApiLocator.Resolve(bin));

        File.WriteAllText(Path.Combine(api, "Api.runtimeconfig.json"), "{}");
        // A runtimeconfig alone gives no entry file. A dll is then taken, and an exe wins over the
        // dll.
        Assert.Equal(string.Empty, BundledApiLocator.ResolveEntryFile(api));
        File.WriteAllText(Path.Combine(api, "Api.dll"), "");
        Assert.Equal(Path.Combine(api, "Api.dll"), BundledApiLocator.ResolveEntryFile(api));
        File.WriteAllText(Path.Combine(api, "Api.exe"), "");
        Assert.Equal(Path.Combine(api, "Api.exe"), BundledApiLocator.ResolveEntryFile(api));
    }

    [Fact]
    public void Locator_falls_back_to_the_folder_beside_the_base()
    {
        // With no api folder present, the result is HostedApi under the root, even though that
        // folder does not exist.
        Assert.Equal(Path.Combine(_root, "HostedApi"), BundledApiLocator.Resolve(_root));
        Assert.Equal(string.Empty, BundledApiLocator.ResolveEntryFile(Path.Combine(_root, "HostedApi")));
    }
}
