/*
 * Copies the server, user and password that MiteroConnectionStore reads into the
 * DefaultConnectionBase entry of the API folder's appsettings.json, and keeps every other setting
 * and connection-string keyword. The entry point checks the folder first. It then reads the
 * source, so a missing or bad source file throws before anything is written. After that it reads
 * the JSON tree, edits it in memory and writes it back through a temporary file that replaces the
 * real one.
 */
using System.Text;
using System.Text.Json;
using System.Text.Json.Nodes;

namespace GalteLin.Core;

public static class ApiConnectionSettingsSyncService
{
    private const string SettingsFileName = "appsettings.json";
    private const string ConnectionStringsSectionName = "ConnectionStrings";
    private const string DefaultConnectionBaseName = "DefaultConnectionBase";
    /// <summary>
    /// Writes UTF-8 without a byte order mark.
    /// </summary>
    private static readonly Encoding JsonEncoding = new UTF8Encoding(encoderShouldEmitUTF8Identifier: false);
    private static readonly JsonSerializerOptions JsonOptions = new() { WriteIndented = true };

    /// <summary>
    /// A blank or missing folder throws DirectoryNotFoundException. The result reports only whether
    /// a password exists, never the password itself.
    /// </summary>
    public static ApiConnectionSyncResult SyncFromMiteroStore(string apiDirectory)
    {
        if (string.IsNullOrWhiteSpace(apiDirectory) || !Directory.Exists(apiDirectory))
        {
            throw new DirectoryNotFoundException("HostedApi qovlugu tapilmadi.");
        }

        var source = MiteroConnectionStore.ReadConnectionInfo();
        var settingsPath = Path.Combine(apiDirectory, SettingsFileName);

        UpdateSettingsFile(settingsPath, source);

        return new ApiConnectionSyncResult(source.SourcePath, settingsPath, source.DataSource, source.UserId, source.HasPassword);
    }

    private static void UpdateSettingsFile(string settingsPath, DatabaseConnectionInfo source)
    {
        var root = ReadSettingsRoot(settingsPath);
        // A missing section is replaced by an empty object, and so is one that is not a JSON
        // object, such as a string.
        if (root[ConnectionStringsSectionName] is not JsonObject connectionStrings)
        {
            connectionStrings = new JsonObject();
            root[ConnectionStringsSectionName] = connectionStrings;
        }

        // A missing entry starts from an empty connection string. GetValue<string> throws if the
        // entry exists but is not a JSON string.
        var current = connectionStrings[DefaultConnectionBaseName]?.GetValue<string>() ?? string.Empty;
        connectionStrings[DefaultConnectionBaseName] = ConnectionStringEditor.UpdateServerUserPassword(current, source);
        WriteSettingsRoot(settingsPath, root);
    }

    private static JsonObject ReadSettingsRoot(string settingsPath)
    {
        if (!File.Exists(settingsPath))
        {
            return new JsonObject();
        }

        var json = File.ReadAllText(settingsPath, JsonEncoding);
        if (string.IsNullOrWhiteSpace(json))
        {
            return new JsonObject();
        }

        // JSON that parses to an array or a scalar turns into null at the cast and is rejected.
        // Malformed JSON throws from Parse.
        return JsonNode.Parse(json) as JsonObject
            ?? throw new FormatException("API appsettings.json kok obyekti duzgun deyil.");
    }

    private static void WriteSettingsRoot(string settingsPath, JsonObject root)
    {
        var directory = Path.GetDirectoryName(settingsPath);
        if (!string.IsNullOrWhiteSpace(directory))
        {
            Directory.CreateDirectory(directory);
        }

        // The random suffix keeps the temp name from colliding with leftover files. The full text
        // is written before the real file is touched, so a failed write leaves the old settings in
        // place.
        var tempPath = $"{settingsPath}.{Guid.NewGuid():N}.tmp";
        File.WriteAllText(tempPath, root.ToJsonString(JsonOptions), JsonEncoding);
        if (File.Exists(settingsPath))
        {
            File.Replace(tempPath, settingsPath, null);
        }
        else
        {
            File.Move(tempPath, settingsPath);
        }
    }
}

public sealed record ApiConnectionSyncResult(
    string SourcePath,
    string SettingsPath,
    string DataSource,
    string UserId,
    bool HasPassword);
