/*
 * Finds the bundled web API folder and its entry file. Resolve tries the folder beside the base
 * directory, then one level up, then four levels up, and returns the first that exists. If none
 * exists it still returns the first candidate, so callers must check that it exists.
 */
namespace GalteLin.Core;

public static class BundledApiLocator
{
    public const string FolderName = "HostedApi";

    public static string Resolve(string baseDirectory)
    {
        var candidates = new[]
        {
            Path.Combine(baseDirectory, FolderName),
            Path.GetFullPath(Path.Combine(baseDirectory, "..", FolderName)),
            Path.GetFullPath(Path.Combine(baseDirectory, "..", "..", "..", "..", FolderName))
        };

        return candidates.FirstOrDefault(Directory.Exists) ?? candidates[0];
    }

    public static string ResolveEntryFile(string apiDirectory)
    {
        if (!Directory.Exists(apiDirectory))
        {
            return string.Empty;
        }

        // An executable wins. Otherwise each top-level runtimeconfig file maps to a DLL, for
        // example Api.runtimeconfig.json to Api.dll, kept only if that DLL exists. Ties go to the
        // alphabetically first name, ignoring case, and no match gives an empty string.
        var executable = Directory.EnumerateFiles(apiDirectory, "*.exe", SearchOption.TopDirectoryOnly)
            .OrderBy(path => path, StringComparer.OrdinalIgnoreCase)
            .FirstOrDefault();
        if (!string.IsNullOrWhiteSpace(executable))
        {
            return executable;
        }

        return Directory.EnumerateFiles(apiDirectory, "*.runtimeconfig.json", SearchOption.TopDirectoryOnly)
            .Select(path => Path.Combine(apiDirectory, Path.GetFileNameWithoutExtension(Path.GetFileNameWithoutExtension(path)) + ".dll"))
            .Where(File.Exists)
            .OrderBy(path => path, StringComparer.OrdinalIgnoreCase)
            .FirstOrDefault() ?? string.Empty;
    }
}
