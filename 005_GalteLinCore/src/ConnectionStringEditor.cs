/*
 * Reads and rewrites connection strings through DbConnectionStringBuilder, treating several
 * spellings of the server, user and password keywords as one field. Extraction requires a server
 * and a user but allows an empty password. Updating reuses whichever spelling the target already
 * has and adds a default keyword otherwise, leaving all other settings in place.
 */
using System.Data.Common;

namespace GalteLin.Core;

public static class ConnectionStringEditor
{
    /// <summary>
    /// FindExistingKey returns the first builder key that matches any alias, ignoring case. The
    /// order of keys in the builder decides which key is used, not the order of this list.
    /// </summary>
    private static readonly string[] DataSourceKeys = ["Data Source", "Server", "Address", "Addr", "Network Address"];
    private static readonly string[] UserIdKeys = ["User ID", "User Id", "UID", "User"];
    private static readonly string[] PasswordKeys = ["Password", "Pwd"];

    public static DatabaseConnectionInfo ExtractDatabaseConnectionInfo(string connectionString, string sourcePath)
    {
        var builder = CreateBuilder(connectionString);
        var dataSource = GetValue(builder, DataSourceKeys);
        var userId = GetValue(builder, UserIdKeys);
        var password = GetValue(builder, PasswordKeys);

        if (string.IsNullOrWhiteSpace(dataSource))
        {
            throw new InvalidOperationException("Baglanti faylinda server adi tapilmadi.");
        }

        if (string.IsNullOrWhiteSpace(userId))
        {
            throw new InvalidOperationException("Baglanti faylinda istifadeci adi tapilmadi.");
        }

        // For example, "Server=db1;UID=sa" gives DataSource "db1", UserId "sa" and an empty
        // Password.
        return new DatabaseConnectionInfo(dataSource, userId, password, sourcePath);
    }

    public static string UpdateServerUserPassword(string targetConnectionString, DatabaseConnectionInfo source)
    {
        var builder = CreateBuilder(targetConnectionString);

        SetValue(builder, DataSourceKeys, "Data Source", source.DataSource);
        SetValue(builder, UserIdKeys, "User Id", source.UserId);
        // An empty source password is still written, so the target's old password is replaced by
        // an empty one rather than kept.
        SetValue(builder, PasswordKeys, "Password", source.Password);

        if (FindExistingKey(builder, "TrustServerCertificate") is null)
        {
            builder["TrustServerCertificate"] = "True";
        }

        return builder.ConnectionString;
    }

    private static DbConnectionStringBuilder CreateBuilder(string connectionString)
    {
        // Assigning ConnectionString parses the text and throws ArgumentException when it is
        // malformed. A blank string leaves an empty builder, so a missing target entry can still
        // be filled.
        var builder = new DbConnectionStringBuilder();
        if (!string.IsNullOrWhiteSpace(connectionString))
        {
            builder.ConnectionString = connectionString;
        }

        return builder;
    }

    private static string GetValue(DbConnectionStringBuilder builder, IReadOnlyCollection<string> keys)
    {
        var key = FindExistingKey(builder, keys);
        // Values come back trimmed, and a missing key or a null value gives an empty string.
        return key is not null && builder.TryGetValue(key, out var value)
            ? Convert.ToString(value)?.Trim() ?? string.Empty
            : string.Empty;
    }

    private static void SetValue(DbConnectionStringBuilder builder, IReadOnlyCollection<string> aliases, string defaultKey, string value)
    {
        var key = FindExistingKey(builder, aliases) ?? defaultKey;
        builder[key] = value;
    }

    /// <summary>
    /// This overload lets a single keyword be passed directly as a string.
    /// </summary>
    private static string? FindExistingKey(DbConnectionStringBuilder builder, params string[] keys)
    {
        return FindExistingKey(builder, (IReadOnlyCollection<string>)keys);
    }

    private static string? FindExistingKey(DbConnectionStringBuilder builder, IReadOnlyCollection<string> keys)
    {
        foreach (string existingKey in builder.Keys)
        {
            if (keys.Any(key => string.Equals(existingKey, key, StringComparison.OrdinalIgnoreCase)))
            {
                return existingKey;
            }
        }

        return null;
    }
}

public sealed record DatabaseConnectionInfo(
    string DataSource,
    string UserId,
    string Password,
    string SourcePath)
{
    public bool HasPassword => !string.IsNullOrEmpty(Password);
}
