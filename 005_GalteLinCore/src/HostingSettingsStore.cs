/*
 * Persists HostingSettings and HostingStatus as indented JSON in the folders that AppPaths
 * provides, and creates those folders before every read or write. Both files are written through
 * WriteAtomically. The tunnel token is blanked on both load and save, so neither form of it stays
 * in the settings file.
 */
using System.Text.Json;

namespace GalteLin.Core;

public sealed class HostingSettingsStore
{
    private static readonly JsonSerializerOptions JsonOptions = new()
    {
        WriteIndented = true,
        PropertyNameCaseInsensitive = true
    };

    private readonly AppPaths _paths;

    public HostingSettingsStore(AppPaths paths)
    {
        _paths = paths;
    }

    /// <summary>
    /// Returns fresh defaults when the file is absent or deserializes to null; malformed JSON is
    /// not caught here, so its exception reaches the caller.
    /// </summary>
    public HostingSettings Load()
    {
        _paths.EnsureDirectories();
        if (!File.Exists(_paths.ConfigFile))
        {
            return new HostingSettings();
        }

        var settings = JsonSerializer.Deserialize<HostingSettings>(File.ReadAllText(_paths.ConfigFile), JsonOptions)
                       ?? new HostingSettings();
        settings.TokenTunnel.TunnelToken = string.Empty;
        return settings;
    }

    public void Save(HostingSettings settings)
    {
        _paths.EnsureDirectories();
        // The plain token is cleared on the caller's own object, so after Save the in-memory
        // settings no longer carry it either; the protected token is kept.
        settings.TokenTunnel.TunnelToken = string.Empty;
        var json = JsonSerializer.Serialize(settings, JsonOptions);
        WriteAtomically(_paths.ConfigFile, json);
    }

    public HostingStatus LoadStatus()
    {
        _paths.EnsureDirectories();
        if (!File.Exists(_paths.StatusFile))
        {
            return new HostingStatus();
        }

        return JsonSerializer.Deserialize<HostingStatus>(File.ReadAllText(_paths.StatusFile), JsonOptions)
               ?? new HostingStatus();
    }

    public void SaveStatus(HostingStatus status)
    {
        _paths.EnsureDirectories();
        // The timestamp is set on the passed object before serializing, so the caller holds the
        // same UpdatedAt that was written to disk.
        status.UpdatedAt = DateTimeOffset.Now;
        var json = JsonSerializer.Serialize(status, JsonOptions);
        WriteAtomically(_paths.StatusFile, json);
    }

    private static void WriteAtomically(string path, string contents)
    {
        // The GUID-suffixed temp file sits next to the target, which keeps File.Replace and
        // File.Move on one volume and stops concurrent writers from colliding. Readers then see
        // either the old file or the complete new one.
        var tempPath = $"{path}.{Guid.NewGuid():N}.tmp";
        File.WriteAllText(tempPath, contents);
        if (File.Exists(path))
        {
            File.Replace(tempPath, path, null);
        }
        else
        {
            File.Move(tempPath, path);
        }
    }
}

public sealed class HostingStatus
{
    public bool ServiceRunning { get; set; }

    public bool LocalHostRunning { get; set; }

    public bool TokenServiceRunning { get; set; }

    public int? TokenServiceProcessId { get; set; }

    public int? HostedAppProcessId { get; set; }

    public DateTimeOffset UpdatedAt { get; set; } = DateTimeOffset.Now;

    public DateTimeOffset? ServiceStartedAt { get; set; }

    public DateTimeOffset? LastFailureAt { get; set; }

    public int? HostedAppLastExitCode { get; set; }

    public int HostedAppRestartCount { get; set; }

    public string LocalUrl { get; set; } = string.Empty;

    public string PublicUrl { get; set; } = string.Empty;

    public string Message { get; set; } = "Service status not available yet.";

    public string LastError { get; set; } = string.Empty;

    public string TokenServiceLastLine { get; set; } = string.Empty;

    public string HostedAppLastLine { get; set; } = string.Empty;

    public string LastFailureCategory { get; set; } = string.Empty;

    public string LastFailureMessage { get; set; } = string.Empty;
}
