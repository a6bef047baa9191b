/*
 * Tests the code that reads the Mitero store file, pulls server, user and password out of a
 * connection string, and copies them into an API folder's appsettings.json. Each test gets its own
 * temporary API folder. The sync test also writes the store file at its fixed default path.
 * Dispose removes both the folder and that file, so no test sees another's store.
 */
using System.Data.Common;
using System.Text.Json.Nodes;

namespace GalteLin.Core.Tests;

// Connection strings. Off Windows the default path C:\Miterodb\miterodata.txt is a file of
// that literal name in the current folder.
public class ConnectionTests : IDisposable
{
    /// <summary>
    /// xUnit makes a new instance for each test, so every test gets its own fresh temporary folder
    /// here.
    /// </summary>
    private readonly string _api = Directory.CreateTempSubdirectory("galtelin-api").FullName;

    public void Dispose()
    {
        Directory.Delete(_api, true);
        // File.Delete does not throw when the file is absent, so tests that never write the
        // default store file still dispose cleanly.
        File.Delete(MiteroConnectionStore.DefaultConnectionStringPath);
    }

    [Fact]
    public void Sync_copies_server_user_and_password_into_the_api_settings()
    {
        // SyncFromMiteroStore is given only the API folder, so the store it reads has to sit at
        // the default path rather than in the temporary folder.
        File.WriteAllText(MiteroConnectionStore.DefaultConnectionStringPath,
            "Server=legacy-db.example;UID=sa;Pwd=secret;Initial Catalog=magaza\r\n");
        // The existing settings hold an extra Logging section and a Connect Timeout key, so the
        // test can show what the sync leaves alone while it swaps the server, user and password.
        File.WriteAllText(Path.Combine(_api, "appsettings.json"),
            """{"ConnectionStrings":{"DefaultConnectionBase":"Data Source=old;User Id=u;Password=p;Connect Timeout=5"},"Logging":{"Level":"Warning"}}""");

        var result = ApiConnectionSettingsSyncService.SyncFromMiteroStore(_api);

        Assert.Equal("203.0.113.10", result.DataSource);
        Assert.True(result.HasPassword);
        // Re-reading the file from disk checks what was written, not only the result object the
        // call returned.
        var root = JsonNode.Parse(File.ReadAllText(result.SettingsPath))!;
        Assert.Equal("Warning", root["Logging"]!["Level"]!.GetValue<string>());
        // DbConnectionStringBuilder parses the written value key by key, so the asserts do not
        // depend on the order or spacing of the pairs.
        var written = new DbConnectionStringBuilder { ConnectionString = root["ConnectionStrings"]!["DefaultConnectionBase"]!.GetValue<string>() };
        Assert.Equal("203.0.113.10", written["Data Source"]);
        Assert.Equal("sa", written["User Id"]);
        Assert.Equal("secret", written["Password"]);
        // The timeout from the old connection string survives, while TrustServerCertificate is
        // expected even though neither input had it.
        Assert.Equal("5", written["Connect Timeout"]);
        Assert.Equal("True", written["TrustServerCertificate"]);
    }

    [Fact]
    public void Extract_needs_a_server_and_a_user_but_not_a_password()
    {
        // Key aliases and padding are accepted here: Addr gives the server, User gives the user,
        // and " db1 " comes back trimmed; with no password key, HasPassword is false.
        var info = ConnectionStringEditor.ExtractDatabaseConnectionInfo("Addr= db1 ;User=sa", "f");
        Assert.Equal(("db1", "sa", false), (info.DataSource, info.UserId, info.HasPassword));
        // A string with a user but no server is refused, and the next line refuses a server with
        // no user.
        Assert.Throws<InvalidOperationException>(() => ConnectionStringEditor.ExtractDatabaseConnectionInfo("UID=sa", "f"));
        Assert.Throws<InvalidOperationException>(() => ConnectionStringEditor.ExtractDatabaseConnectionInfo("Server=db1", "f"));
    }

    [Fact]
    public void Reading_refuses_a_missing_an_empty_or_a_malformed_file()
    {
        // The file is not created yet, so the first read must fail with FileNotFoundException.
        var path = Path.Combine(_api, "miterodata.txt");
        Assert.Throws<FileNotFoundException>(() => MiteroConnectionStore.ReadConnectionString(path));
        // A file holding only whitespace counts as empty and raises InvalidOperationException,
        // unlike a missing file.
        File.WriteAllText(path, "  \n");
        Assert.Throws<InvalidOperationException>(() => MiteroConnectionStore.ReadConnectionString(path));
        // Content that is present but cannot be read raises FormatException, a third kind of error
        // distinct from missing and empty.
        File.WriteAllText(path, "AZMCS1:abc");
        Assert.Throws<FormatException>(() => MiteroConnectionStore.ReadConnectionString(path));
    }
}
